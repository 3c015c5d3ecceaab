''' <summary>
''' Holds one product's name together with its enabled state before and after a change, plus whether
''' the user rather than the application disabled it. It is a plain container of four read-write
''' properties with no logic of its own.
''' </summary>
Public Class DisabledProduct

    Private mproductName As String 'name of disabled product
    Private minitialState As Boolean 'initial enabled state
    Private mfinalState As Boolean 'final enabled state
    Private muserDisabled As Boolean 'disabled by user (not by the application)

    Public Property ProductName() As String
        Get
            ProductName = mproductName
        End Get
        Set(ByVal Value As String)
            mproductName = Value
        End Set
    End Property
    Public Property InitialProductState() As Boolean
        Get
            InitialProductState = minitialState
        End Get
        Set(ByVal Value As Boolean)
            minitialState = Value
        End Set
    End Property
    ''' <summary>
    ''' The initial and final states are independent fields; nothing here derives one from the other
    ''' or checks that they differ.
    ''' </summary>
    Public Property FinalProductState() As Boolean
        Get
            FinalProductState = mfinalState
        End Get
        Set(ByVal Value As Boolean)
            mfinalState = Value
        End Set
    End Property
    Public Property UserDisabled() As Boolean
        Get
            UserDisabled = muserDisabled
        End Get
        Set(ByVal Value As Boolean)
            muserDisabled = Value
        End Set
    End Property
End Class
