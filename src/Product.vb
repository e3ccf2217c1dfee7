''' <summary>
''' Holds a product's identifiers, pack quantity and weights, and derives an acceptable weight
''' window for a master pack from a target weight and two tolerances. The window is computed only in
''' the full constructor. Later changes to the target or tolerance properties do not recompute
''' MasterPackLowWeight or MasterPackHighWeight, so code that changes them must also set both
''' bounds. ToString returns Name, so a Product added to a list control shows its name.
''' </summary>
Public Class Product
    Private mID As Long
    Private mName As String
    Private mOraclePartNumber As String
    Private mUPC As String
    Private mMasterPackQty As Double
    Private mWeightEach As Double
    Private mMasterPackTargetWeight As Double

    ''' <summary>
    ''' Tolerances are offsets from the target weight, not absolute weights, and the two may differ.
    ''' </summary>
    Private mMasterPackLowTolerance As Double
    Private mMasterPackHighTolerance As Double

    ''' <summary>
    ''' Absolute bounds derived from the target and tolerances, kept as separate fields rather than
    ''' recomputed on read.
    ''' </summary>
    Private mMasterPackLowWeight As Double
    Private mMasterPackHighWeight As Double

    Public Sub New(ByVal ID As Long, _
                   ByVal Name As String, _
                   ByVal OraclePartNumber As String, _
                   ByVal UPC As String, _
                   ByVal MasterPackQty As Double, _
                   ByVal WeightEach As Double, _
                   ByVal MasterPackTargetWeight As Double, _
                   ByVal MasterPackLowTolerance As Double, _
                   ByVal MasterPackHighTolerance As Double)

        mID = ID
        mName = Name
        mOraclePartNumber = OraclePartNumber
        mUPC = UPC
        mMasterPackQty = MasterPackQty
        mWeightEach = WeightEach
        mMasterPackTargetWeight = MasterPackTargetWeight

        mMasterPackLowTolerance = MasterPackLowTolerance
        mMasterPackHighTolerance = MasterPackHighTolerance

        ' For example, target 10.0 with low tolerance 0.2 and high tolerance 0.3 gives a low
        ' weight of 9.8 and a high weight of 10.3.
        mMasterPackLowWeight = MasterPackTargetWeight - MasterPackLowTolerance
        mMasterPackHighWeight = MasterPackTargetWeight + MasterPackHighTolerance

    End Sub

    ''' <summary>
    ''' Leaves every numeric field at 0 and every string at Nothing, so both weight bounds stay 0
    ''' until set directly.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property ID() As Long
        Get
            Return mID
        End Get
        Set(ByVal value As Long)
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

    Public Property OraclePartNumber() As String
        Get
            Return mOraclePartNumber
        End Get
        Set(ByVal value As String)
            mOraclePartNumber = value
        End Set
    End Property

    Public Property UPC() As String
        Get
            Return mUPC
        End Get
        Set(ByVal value As String)
            mUPC = value
        End Set
    End Property

    'MasterPackQty is specified in the DB by the user when the product
    'is set up in the system.
    Public Property MasterPackQty() As Double
        Get
            Return mMasterPackQty
        End Get
        Set(ByVal value As Double)
            mMasterPackQty = value
        End Set
    End Property

    Public Property WeightEach() As Double
        Get
            Return mWeightEach
        End Get
        Set(ByVal value As Double)
            mWeightEach = value
        End Set
    End Property

    Public Property MasterPackTargetWeight() As Double
        Get
            Return mMasterPackTargetWeight
        End Get
        Set(ByVal value As Double)
            mMasterPackTargetWeight = value
        End Set
    End Property

    Public Property MasterPackLowTolerance() As Double
        Get
            Return mMasterPackLowTolerance
        End Get
        Set(ByVal value As Double)
            mMasterPackLowTolerance = value
        End Set
    End Property

    Public Property MasterPackHighTolerance() As Double
        Get
            Return mMasterPackHighTolerance
        End Get
        Set(ByVal value As Double)
            mMasterPackHighTolerance = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this replaces the derived bound with the given value as it stands, without reference
    ''' to the target or tolerance.
    ''' </summary>
    Public Property MasterPackLowWeight() As Double
        Get
            Return mMasterPackLowWeight
        End Get
        Set(ByVal value As Double)
            mMasterPackLowWeight = value
        End Set
    End Property

    Public Property MasterPackHighWeight() As Double
        Get
            Return mMasterPackHighWeight
        End Get
        Set(ByVal value As Double)
            mMasterPackHighWeight = value
        End Set
    End Property


    'Generates the Dropdown list string
    Public Overrides Function ToString() As String
        ' Returns Nothing for a Product built with the parameterless constructor until Name is
        ' set.
        Return Name
    End Function

End Class
