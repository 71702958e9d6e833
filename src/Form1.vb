' Partial Windows Forms class that holds a settings object loaded from a Data\Config path under
' the startup folder, two flags that start false and nine empty lists, and releases its designer
' components when disposed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The path is built from the executable's startup folder, not the current working directory.
    ''' </summary>
    Private Config As New ApplicationSettings.AppSettings(Application.StartupPath & "\Data\Config")
    Private Idle As Boolean = False
    Private Greet As Boolean = False
    Private strStarcraftKey As New ArrayList
    Private strWarcraftIIKey As New ArrayList
    Private strWarcraftIIIKey As New ArrayList
    Private strWarcraftIIIEXPKey As New ArrayList
    Private strDiabloIIKey As New ArrayList
    Private strDiabloIIExpKey As New ArrayList
    Private strDiabloIIIKey As New ArrayList
    Private strStarcraftIIKey As New ArrayList
    Private strHallucinationKey As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal and only when the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is still disposed if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
