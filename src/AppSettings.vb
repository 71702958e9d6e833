Imports System.Xml

Namespace ApplicationSettings

    ''' <summary>
    ''' Keeps the bot's settings in one plain XML file: a Settings root holding Section elements,
    ''' each holding Setting elements. Section and key names are attribute values, so they may hold
    ''' spaces, dots and hyphens. Every Save writes the whole file at once.
    ''' </summary>
    Public Class AppSettings
        Private strPath As String
        Private xmlSettings As New XmlDocument

        ''' <summary>
        ''' A missing file, or a missing folder, leaves the settings empty; the file is made by the
        ''' first Save once its folder exists.
        ''' </summary>
        Public Sub New(ByVal path As String)
            strPath = path
            If System.IO.File.Exists(strPath) Then
                xmlSettings.LoadXml(System.IO.File.ReadAllText(strPath))
            Else
                xmlSettings.AppendChild(xmlSettings.CreateElement("Settings"))
            End If
        End Sub

        Public Function GetSettingStr(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim Setting As XmlElement = FindSetting(section, key, False)
            If Setting Is Nothing Then Return defaultValue
            Return Setting.GetAttribute("Value")
        End Function

        Public Sub SaveSettingStr(ByVal section As String, ByVal key As String, ByVal value As String)
            FindSetting(section, key, True).SetAttribute("Value", value)
            xmlSettings.Save(strPath)
        End Sub

        Public Function GetSettingBool(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Return CBool(GetSettingStr(section, key, defaultValue.ToString))
        End Function

        Public Sub SaveSettingBool(ByVal section As String, ByVal key As String, ByVal value As Boolean)
            SaveSettingStr(section, key, value.ToString)
        End Sub

        ''' <summary>
        ''' Finds the Setting element of that section and key; with create set, makes whichever of
        ''' the two is missing.
        ''' </summary>
        Private Function FindSetting(ByVal section As String, ByVal key As String, ByVal create As Boolean) As XmlElement
            Dim SectionNode As XmlElement = xmlSettings.DocumentElement.SelectSingleNode("Section[@Name='" & section & "']")
            If SectionNode Is Nothing Then
                If Not create Then Return Nothing
                SectionNode = xmlSettings.CreateElement("Section")
                SectionNode.SetAttribute("Name", section)
                xmlSettings.DocumentElement.AppendChild(SectionNode)
            End If
            Dim Setting As XmlElement = SectionNode.SelectSingleNode("Setting[@Name='" & key & "']")
            If Setting Is Nothing AndAlso create Then
                Setting = xmlSettings.CreateElement("Setting")
                Setting.SetAttribute("Name", key)
                SectionNode.AppendChild(Setting)
            End If
            Return Setting
        End Function
    End Class

End Namespace
