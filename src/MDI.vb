' Main window: on load it fills three SQL Server connections from the application settings, with
' DBConn and DBConn2 sharing the DBConnection setting. ServerMode is true only when its setting is
' exactly the text True. Nothing here opens a connection; other code does that through these
' fields, as OpenDBConnection in Functions does for DBConn.
Imports System.Data.SqlClient

''' <summary>
''' Main window: holds the database connections the other screens use and opens them from its menu.
''' </summary>
Public Class MDI

    Public DBConn As New SqlConnection
    Public DBConn2 As New SqlConnection
    Public DBConnServer As New SqlConnection
    Public ServerMode As Boolean

    Private Sub MDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DBConn.ConnectionString = My.Settings("DBConnection")
        DBConn2.ConnectionString = My.Settings("DBConnection")
        DBConnServer.ConnectionString = My.Settings("DBConnectionServer")
        ServerMode = (My.Settings("ServerMode") = "True")

    End Sub

    Private Sub mnuProducts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProducts.Click
        ' ProductNavigator and DBSettings are the forms' default instances, so a second click
        ' while one is open brings that same window to the front.
        ProductNavigator.MdiParent = Me
        ProductNavigator.Show()
        ProductNavigator.WindowState = FormWindowState.Normal
        ProductNavigator.BringToFront()

    End Sub

    Private Sub mnuDBSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDBSettings.Click
        DBSettings.MdiParent = Me
        DBSettings.Show()
        DBSettings.WindowState = FormWindowState.Normal
        DBSettings.BringToFront()

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        AboutBox.ShowDialog(Me)

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()

    End Sub

End Class
