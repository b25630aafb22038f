''' <summary>
''' This holds plain track details and is marked Serializable. The parameterless constructor leaves
''' the strings Nothing and the numbers 0.
''' </summary>
<Serializable()> Public Class BasicSongData
    Private _Artist As String
    ''' <summary>
    ''' A Long keeps Unix times past 2038 from overflowing.
    ''' </summary>
    Private _UnixTimestampTrackStartedPlaying As Long = 0
    Private _Album As String
    Private _TrackName As String
    ''' <summary>
    ''' The track number is kept as text, so values like "03" or "3/12" survive as given.
    ''' </summary>
    Private _TrackNumber As String
    ''' <summary>
    ''' This public field also backs LengthInSeconds, so writing either changes the same value.
    ''' </summary>
    Public _LenghtInSeconds As Integer = 0


    Public Property UnixTimestampTrackStartedPlaying() As Long
        Get
            Return _UnixTimestampTrackStartedPlaying
        End Get
        Set(ByVal Value As Long)
            _UnixTimestampTrackStartedPlaying = Value
        End Set
    End Property
    Public Property Artist() As String
        Get
            Return _Artist
        End Get
        Set(ByVal Value As String)
            _Artist = Value
        End Set
    End Property

    Public Property Album() As String
        Get
            Return _Album
        End Get
        Set(ByVal Value As String)
            _Album = Value
        End Set
    End Property

    Public Property TrackName() As String
        Get
            Return _TrackName
        End Get
        Set(ByVal Value As String)
            _TrackName = Value
        End Set
    End Property

    Public Property TrackNumber() As String
        Get
            Return _TrackNumber
        End Get
        Set(ByVal Value As String)
            _TrackNumber = Value
        End Set
    End Property

    Public Property LengthInSeconds() As Integer
        Get
            Return _LenghtInSeconds
        End Get
        Set(ByVal Value As Integer)
            _LenghtInSeconds = Value
        End Set
    End Property

    Private SongDataFilled As Boolean = False

    ''' <summary>
    ''' Only this constructor sets SongDataFilled. Length and start time stay 0.
    ''' </summary>
    Public Sub New(ByVal newArtist As String, ByVal newAlbum As String, ByVal newTrackName As String, ByVal newTrackNumber As String)
        Artist = newArtist
        Album = newAlbum
        TrackName = newTrackName
        TrackNumber = newTrackNumber
        SongDataFilled = True
    End Sub

    Public Sub New()

    End Sub
End Class
