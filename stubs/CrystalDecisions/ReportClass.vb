' Stand-in for the Crystal Reports engine (not to be had here): a report class whose definition is
' read from the embedded report resource named by FullResourceName.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Private mReportDefinition As ReportDefinition

        Public Overridable Property ResourceName() As String

        Public Overridable Property NewGenerator() As Boolean

        Public Overridable Property FullResourceName() As String

        ''' <summary>
        ''' Read from the report's own assembly the first time it is asked for.
        ''' </summary>
        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                If mReportDefinition Is Nothing Then
                    mReportDefinition = New ReportDefinition(Me.GetType().Assembly, FullResourceName)
                End If
                Return mReportDefinition
            End Get
        End Property

    End Class

End Namespace
