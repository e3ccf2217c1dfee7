Imports System.Data.SqlClient

''' <summary>
''' Shared helpers for the forms: the main window's database connection and reading numbers typed
''' into text boxes.
''' </summary>
Module Functions

    ''' <summary>
    ''' Opens the main window's connection, unless it is open already.
    ''' </summary>
    Public Sub OpenDBConnection()
        If MDI.DBConn.State <> ConnectionState.Open Then
            MDI.DBConn.Open()
        End If
    End Sub

    Public Sub CloseDBConnection()
        MDI.DBConn.Close()
    End Sub

    ''' <summary>
    ''' The number the text holds, or 0 when it is empty or not a number.
    ''' </summary>
    Public Function GetValue(ByVal Text As String) As Double
        If IsNumeric(Text) Then
            Return CDbl(Text)
        End If
        Return 0
    End Function

End Module
