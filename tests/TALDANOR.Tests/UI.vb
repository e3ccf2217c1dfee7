Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms in a test as the program runs them, and answers their message boxes.
''' </summary>
Friend Module UI

    ''' <summary>
    ''' The database that tests/run.sh starts.
    ''' </summary>
    Public Const TestDatabase As String = "Data Source=127.0.0.1,14333;Initial Catalog=TALDANOR;User ID=taldanor;Password=taldanor"

    ''' <summary>
    ''' Points the table adapters' connection string at the test database.
    ''' </summary>
    Public Sub UseTestDatabase()
        ProgramSettings("CS") = TestDatabase
    End Sub

    Public ReadOnly Property ProgramForms() As Global.TALDANOR.My.MyProject.MyForms
        Get
            Return Global.TALDANOR.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property ProgramSettings() As Global.TALDANOR.My.MySettings
        Get
            Return Global.TALDANOR.My.Settings
        End Get
    End Property

    Public ReadOnly Property MainWindow() As Global.TALDANOR.MDI
        Get
            Return ProgramForms.MDI
        End Get
    End Property

    Private mAnswers As New Queue(Of DialogResult)
    Private mMessages As New List(Of String)
    Private mAnswered As New HashSet(Of Form)

    ''' <summary>
    ''' Runs the test on a thread of its own, so that it has its own default form instances, with
    ''' the main window started on the test database, then closes every form it left open. A
    ''' message box that the test does not expect is answered OK and fails the test.
    ''' </summary>
    Public Sub Run(ByVal Test As Action)
        Dim oError As Exception = Nothing
        Dim oUnexpected As New List(Of String)
        Dim oThread As New Thread(
            Sub()
                mMessages = oUnexpected
                Dim oTimer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler oTimer.Tick, AddressOf AnswerMessageBoxes
                oTimer.Start()
                Try
                    ProgramSettings("DBConnection") = TestDatabase
                    ProgramSettings("DBConnectionServer") = ""
                    ProgramSettings("ServerMode") = "False"
                    MainWindow.Show()
                    Test()
                Catch ex As Exception
                    oError = ex
                Finally
                    oTimer.Dispose()
                    For Each oForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        oForm.Dispose()
                    Next
                End Try
            End Sub)
        oThread.SetApartmentState(ApartmentState.STA)
        oThread.Start()
        oThread.Join()
        If oError IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(oError).Throw()
        Assert.Empty(oUnexpected)
    End Sub

    ''' <summary>
    ''' Runs the action, answering the message boxes it shows with the answers in turn (OK past
    ''' them), and returns their texts.
    ''' </summary>
    Public Function AnswerMessages(ByVal Action As Action, ByVal ParamArray Answers As DialogResult()) As List(Of String)
        Dim oOuterMessages As List(Of String) = mMessages
        Dim oTexts As New List(Of String)
        mMessages = oTexts
        mAnswers = New Queue(Of DialogResult)(Answers)
        Try
            Action()
        Finally
            mMessages = oOuterMessages
            mAnswers.Clear()
        End Try
        Return oTexts
    End Function

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each oForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If oForm.GetType().Name = "MessageBoxForm" AndAlso oForm.Visible AndAlso mAnswered.Add(oForm) Then
                mMessages.Add(CStr(oForm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oForm)))
                oForm.DialogResult = If(mAnswers.Count > 0, mAnswers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

End Module
