' Drives the main MDI window, the database settings form and the about box through UI.Run, which
' gives each test fresh default form instances and a main window already started on the test
' database. The tests check that the local and server connection strings and the ServerMode text
' reach the main window's connections, both when it is shown and when the settings form is saved.
' They also check that only the exact text "True" selects server mode. The settings form's test
' buttons report, through captured message boxes, whether each string connects.
Imports TALDANOR

Public Class MainWindowAndSettingsTests

    <Fact>
    Public Sub MainWindowTakesItsConnectionsAndServerModeFromTheSettings()
        UI.Run(
            Sub()
                ' UI.Run has already shown the window with its own settings; disposing it lets the
                ' next Show create a new default instance that reads the settings set here.
                MainWindow.Dispose()
                ProgramSettings("DBConnection") = "Data Source=127.0.0.1,1;Initial Catalog=Local"
                ProgramSettings("DBConnectionServer") = "Data Source=127.0.0.1,2;Initial Catalog=Server"
                ProgramSettings("ServerMode") = "True"
                MainWindow.Show()

                Assert.True(MainWindow.IsMdiContainer)
                Assert.Equal("Data Source=127.0.0.1,1;Initial Catalog=Local", MainWindow.DBConn.ConnectionString)
                ' DBConn2 is expected to use the local DBConnection string as well, not the server
                ' one.
                Assert.Equal("Data Source=127.0.0.1,1;Initial Catalog=Local", MainWindow.DBConn2.ConnectionString)
                Assert.Equal("Data Source=127.0.0.1,2;Initial Catalog=Server", MainWindow.DBConnServer.ConnectionString)
                Assert.True(MainWindow.ServerMode)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSaveStoresTheSettingsAndAppliesThemToTheMainWindow()
        UI.Run(
            Sub()
                ' The menu item is expected to open the settings form as an MDI child, preloaded
                ' with the test database and workstation mode that UI.Run wrote.
                MainWindow.mnuDBSettings.PerformClick()
                Dim oSettings As DBSettings = ProgramForms.DBSettings
                Assert.Same(MainWindow, oSettings.MdiParent)
                Assert.Equal(TestDatabase, oSettings.txtDB.Text)
                Assert.True(oSettings.optWorkstation.Checked)

                oSettings.txtDB.Text = "Data Source=127.0.0.1,3;Initial Catalog=Local"
                oSettings.txtDBServer.Text = "Data Source=127.0.0.1,4;Initial Catalog=Server"
                oSettings.optServer.Checked = True
                ' Choosing server mode disables the server connection box.
                Assert.False(oSettings.txtDBServer.Enabled)
                ' Saving writes all three settings and applies them to the main window that is
                ' already open, without reopening it.
                oSettings.btnSave.PerformClick()

                Assert.Equal("Data Source=127.0.0.1,3;Initial Catalog=Local", ProgramSettings("DBConnection"))
                Assert.Equal("Data Source=127.0.0.1,4;Initial Catalog=Server", ProgramSettings("DBConnectionServer"))
                Assert.Equal("True", ProgramSettings("ServerMode"))
                Assert.Equal("Data Source=127.0.0.1,3;Initial Catalog=Local", MainWindow.DBConn.ConnectionString)
                Assert.Equal("Data Source=127.0.0.1,3;Initial Catalog=Local", MainWindow.DBConn2.ConnectionString)
                Assert.Equal("Data Source=127.0.0.1,4;Initial Catalog=Server", MainWindow.DBConnServer.ConnectionString)
                Assert.True(MainWindow.ServerMode)
            End Sub)
    End Sub

    <Theory>
    <InlineData("True", True)>
    <InlineData("true", False)>
    Public Sub SettingsChecksServerModeOnlyForTrue(ByVal Stored As String, ByVal ServerMode As Boolean)
        UI.Run(
            Sub()
                ProgramSettings("ServerMode") = Stored
                MainWindow.mnuDBSettings.PerformClick()
                Dim oSettings As DBSettings = ProgramForms.DBSettings
                Assert.Equal(ServerMode, oSettings.optServer.Checked)
                Assert.Equal(Not ServerMode, oSettings.optWorkstation.Checked)
                Assert.Equal(Not ServerMode, oSettings.btnTestServer.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsTestReportsWhetherEachConnectionStringConnects()
        UI.Run(
            Sub()
                MainWindow.mnuDBSettings.PerformClick()
                Dim oSettings As DBSettings = ProgramForms.DBSettings
                ' The local string is still the test database from UI.Run, so btnTest succeeds.
                ' This server string is expected not to connect, and its 3-second Connect Timeout
                ' keeps the wait short.
                oSettings.txtDBServer.Text = "Data Source=127.0.0.1,1;Initial Catalog=TALDANOR;User ID=a;Password=b;Connect Timeout=3"

                Dim oMessages As List(Of String) = AnswerMessages(
                    Sub()
                        oSettings.btnTest.PerformClick()
                        ' btnTestServer can be clicked because the form is in workstation mode,
                        ' which keeps it enabled.
                        oSettings.btnTestServer.PerformClick()
                    End Sub)

                ' The messages are collected in the order the buttons were clicked.
                Assert.Equal({"Connection Successful", "Unable to connect with this connection string."}, oMessages)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssemblysValues()
        UI.Run(
            Sub()
                Dim oAbout As AboutBox = ProgramForms.AboutBox
                oAbout.Show()
                Assert.Equal("About TALDANOR", oAbout.Text)
                Assert.Equal("TALDANOR", oAbout.LabelProductName.Text)
                ' The about box is expected to show the assembly's product and version attributes.
                Assert.Equal("Version 1.0.0.0", oAbout.LabelVersion.Text)
                Assert.StartsWith("Products with their master-pack target weight", oAbout.TextBoxDescription.Text)
                Assert.NotNull(oAbout.LogoPictureBox.Image)
            End Sub)
    End Sub

End Class
