' Stand-in for the Crystal Reports engine (not to be had here): the report definition holds the
' sections named, one a line, in the embedded placeholder report resource.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDefinition

        Private mSections As New Sections

        Friend Sub New(ByVal ReportAssembly As System.Reflection.Assembly, ByVal ResourceName As String)
            Dim oStream As System.IO.Stream = ReportAssembly.GetManifestResourceStream(ResourceName)
            If oStream Is Nothing Then
                Throw New System.IO.FileNotFoundException("The report resource " & ResourceName & " is not embedded in " & ReportAssembly.GetName().Name & ".", ResourceName)
            End If
            Using oReader As New System.IO.StreamReader(oStream)
                Dim sLine As String = oReader.ReadLine()
                While sLine IsNot Nothing
                    If sLine.Trim() <> "" Then
                        mSections.Add(New Section(sLine.Trim()))
                    End If
                    sLine = oReader.ReadLine()
                End While
            End Using
        End Sub

        Public ReadOnly Property Sections() As Sections
            Get
                Return mSections
            End Get
        End Property

    End Class

    Public Class Sections
        Inherits System.Collections.ObjectModel.Collection(Of Section)
    End Class

    ''' <summary>
    ''' In this stub a section holds only its name, while the Crystal Reports Section also carries
    ''' its report objects and section format.
    ''' </summary>
    Public Class Section

        Private mName As String

        Friend Sub New(ByVal Name As String)
            mName = Name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

    End Class

End Namespace
