''' <summary>
''' Keeps game state in shared fields behind instance properties, so every Storage instance reads
''' and writes the same values. XmlSerializer handles only the public properties. When it
''' deserializes, it builds a fresh instance and calls each setter, and that puts the file's values
''' into the shared fields. Save_Load_Menu relies on this to restore a game without using the object
''' it gets back.
''' </summary>
<Serializable()> _
Public Class Storage
    ''' <summary>
    ''' These shared fields are never serialized directly; they reach the file only through the
    ''' properties below.
    ''' </summary>
    Public Shared intPlayerPoints As Integer
    Public Shared intLevel As Integer
    Public Shared intTimeRemainingTicker As Integer
    Public Shared bolSaving As Boolean
    Public Shared bolLoading As Boolean
    Public Shared bolNewGame As Boolean
    Public Shared bolSound As Boolean


    Public Property Sound As Boolean
        Get
            Return bolSound
        End Get
        Set(bolSetSound As Boolean)
            bolSound = bolSetSound
        End Set
    End Property

    Public Property NewGame As Boolean
        Get
            Return bolNewGame
        End Get
        Set(bolSetNewGame As Boolean)
            bolNewGame = bolSetNewGame
        End Set
    End Property


    Public Property PlayerPoints As Integer
        Get
            Return intPlayerPoints
        End Get
        Set(ByVal intSetPlayerPoints As Integer)
            intPlayerPoints = intSetPlayerPoints
        End Set
    End Property

    Public Property Level As Integer
        Get
            Return intLevel
        End Get
        Set(ByVal intSetLevel As Integer)
            intLevel = intSetLevel
        End Set
    End Property

    Public Property TimeRemainingTicker As Integer
        Get
            Return intTimeRemainingTicker
        End Get
        Set(ByVal intSetTimeRemainingTicker As Integer)
            intTimeRemainingTicker = intSetTimeRemainingTicker
        End Set
    End Property


    ''' <summary>
    ''' Saving and Loading are serialized like the rest, so reading a file also overwrites these
    ''' flags with the stored values.
    ''' </summary>
    Public Property Saving As Boolean
        Get
            Return bolSaving
        End Get
        Set(ByVal bolSetSaving As Boolean)
            bolSaving = bolSetSaving
        End Set
    End Property

    Public Property Loading As Boolean
        Get
            Return bolLoading
        End Get
        Set(bolSetLoading As Boolean)
            bolLoading = bolSetLoading
        End Set
    End Property
End Class
