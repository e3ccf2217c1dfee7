' Lets the user edit and test two SQL Server connection strings and a server-or-workstation mode
' flag kept in application settings. Load copies the settings into the controls, and Save writes
' them back, persists them, and pushes them onto the connection objects and mode flag held on MDI.
' The two test buttons each open a throwaway connection with the text currently typed, so a string
' can be checked before saving.
Imports System.Data.SqlClient

Public Class DBSettings

    Private Sub DBSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0

        txtDB.Text = My.Settings("DBConnection")
        txtDBServer.Text = My.Settings("DBConnectionServer")
        ' ServerMode is stored as the text "True" or "False"; any other stored value selects
        ' workstation mode.
        If My.Settings("ServerMode") = "True" Then
            optServer.Checked = True
        Else
            optWorkstation.Checked = True
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        My.Settings("DBConnection") = txtDB.Text
        My.Settings("DBConnectionServer") = txtDBServer.Text
        If optServer.Checked = True Then
            My.Settings("ServerMode") = "True"
        Else
            My.Settings("ServerMode") = "False"
        End If
        My.Settings.Save()

        ' DBConn and DBConn2 both take the workstation string, while DBConnServer takes the server
        ' string even when server mode is off.
        MDI.DBConn.ConnectionString = My.Settings("DBConnection")
        MDI.DBConn2.ConnectionString = My.Settings("DBConnection")
        MDI.DBConnServer.ConnectionString = My.Settings("DBConnectionServer")
        MDI.ServerMode = optServer.Checked

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Dim tempDBConn As SqlConnection = New SqlConnection

        Try
            tempDBConn.ConnectionString = txtDB.Text
            tempDBConn.Open()
            MsgBox("Connection Successful")
        Catch
            ' The bare Catch takes every exception, so a malformed string and an unreachable
            ' server give the same message.
            MsgBox("Unable to connect with this connection string.")
        Finally
            ' Close runs whether or not Open succeeded.
            tempDBConn.Close()

        End Try

    End Sub

    Private Sub optServer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optServer.CheckedChanged
        If optServer.Checked = True Then
            txtDBServer.Enabled = False
            btnTestServer.Enabled = False
        Else
            txtDBServer.Enabled = True
            btnTestServer.Enabled = True
        End If
    End Sub


    Private Sub optWorkstation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optWorkstation.CheckedChanged
        ' This reads optServer rather than optWorkstation, so both handlers set the same state.
        If optServer.Checked = True Then
            txtDBServer.Enabled = False
            btnTestServer.Enabled = False
        Else
            txtDBServer.Enabled = True
            btnTestServer.Enabled = True
        End If
    End Sub

    Private Sub btnTestServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestServer.Click
        Dim tempDBConn As SqlConnection = New SqlConnection

        Try
            tempDBConn.ConnectionString = txtDBServer.Text
            tempDBConn.Open()
            MsgBox("Connection Successful")
        Catch
            MsgBox("Unable to connect with this connection string.")
        Finally
            tempDBConn.Close()

        End Try

    End Sub

End Class
