Imports System
Imports System.Media
Imports System.Diagnostics
Imports System.Data.OleDb
Imports System.ComponentModel
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Read once, when the form is constructed. Where the system names no Recent folder (Mono), a Recent folder in
    ''' this user's local application data is made and used.
    ''' </summary>
    Dim RecentFolderPath As String = If(Environment.GetFolderPath(Environment.SpecialFolder.Recent) <> "", Environment.GetFolderPath(Environment.SpecialFolder.Recent),
        IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Recent")).FullName)

    ''' <summary>
    ''' Creating the connection does not open it, so callers must open it before each query.
    ''' </summary>
    Dim myconn As New MySqlConnection("server=db.example; port=3306;User Id=app_user;Password=YOUR_PASSWORD;Database=app_db;")
    Dim captureTime As New DateTime

    Public wavFileLoaded As Boolean = False

    Private regKeyCU As RegistryKey = Registry.CurrentUser
    Private regKeyLM As RegistryKey = Registry.LocalMachine

    Dim SP As List(Of StartupPrograms) = New List(Of StartupPrograms)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its handle even if disposing the
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
