''' <summary>
''' Holds an ID and a display name pair, with an optional extra string, as a plain value holder
''' whose fields are read and written only through its properties.
''' </summary>
Public Class ListItem
    Private mID As String
    Private mName As String
    Private mMisc As String

    Public Sub New(ByVal ID As String, ByVal Name As String)
        mID = ID
        mName = Name
    End Sub

    ''' <summary>
    ''' The two-argument constructor leaves Misc as Nothing. The parameterless one leaves all three
    ''' strings as Nothing until their properties are set.
    ''' </summary>
    Public Sub New(ByVal ID As String, ByVal Name As String, ByVal Misc As String)
        mID = ID
        mName = Name
        mMisc = Misc
    End Sub

    Public Sub New()

    End Sub

    Public Property ID() As String
        Get
            Return mID
        End Get
        Set(ByVal value As String)
            mID = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return mName
        End Get
        Set(ByVal value As String)
            mName = value
        End Set
    End Property

    'Property for Holding other info ...
    Public Property Misc() As String
        Get
            Return mMisc
        End Get
        Set(ByVal value As String)
            mMisc = value
        End Set
    End Property

End Class
