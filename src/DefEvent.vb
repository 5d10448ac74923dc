''' <summary>
''' This class is used to load and save trapd.conf file.
''' In Load phase we parse the Event chunck in trapd.conf file
''' and keep in this object.
''' </summary>
Public Class DefEvent
    ''' <summary>
    ''' Each field holds text exactly as read, with no parsing or checking; the four set by the
    ''' parameterized constructor come from an EVENT header line, and the rest come from later
    ''' keyword lines of the same block.
    ''' </summary>
    Private _eventName As String
    Private _oid As String
    Private _category As String
    Private _severity As String
    Private _format As String
    Private _exec As String
    Private _display As String
    Private _nodes As String
    Private _desc As String
    Private _forward As String

    ''' <summary>
    ''' Sets all ten fields back to Nothing, so a reused instance carries no values over from the
    ''' previous event.
    ''' </summary>
    Public Sub clear()
        _eventName = Nothing
        _oid = Nothing
        _category = Nothing
        _severity = Nothing
        _format = Nothing
        _exec = Nothing
        _display = Nothing
        _nodes = Nothing
        _desc = Nothing
        _forward = Nothing
    End Sub

    ''' <summary>
    ''' Leaves every field Nothing; callers fill them through the properties.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes the four header values in the order the EVENT line lists them: name, OID, category,
    ''' severity. Format, exec, display, nodes, desc and forward stay Nothing until set through
    ''' their properties.
    ''' </summary>
    Public Sub New(ByVal eventName As String, _
                    ByVal oid As String, _
                    ByVal category As String, _
                    ByVal severity As String)
        _eventName = eventName
        _oid = oid
        _category = category
        _severity = severity
    End Sub

    Public Property [eventName]() As String
        Get
            Return _eventName
        End Get
        Set(ByVal Value As String)
            _eventName = Value
        End Set
    End Property


    Public Property [oid]() As String
        Get
            Return _oid
        End Get
        Set(ByVal Value As String)
            _oid = Value
        End Set
    End Property


    Public Property [category]() As String
        Get
            Return _category
        End Get
        Set(ByVal Value As String)
            _category = Value
        End Set
    End Property

    Public Property [severity]() As String
        Get
            Return _severity
        End Get
        Set(ByVal Value As String)
            _severity = Value
        End Set
    End Property

    ''' <summary>
    ''' Like exec, display, nodes and forward, this holds the unsplit rest of its keyword line, so
    ''' embedded spaces and quotes are kept.
    ''' </summary>
    Public Property [format]() As String
        Get
            Return _format
        End Get
        Set(ByVal Value As String)
            _format = Value
        End Set
    End Property


    Public Property [exec]() As String
        Get
            Return _exec
        End Get
        Set(ByVal Value As String)
            _exec = Value
        End Set
    End Property


    Public Property [display]() As String
        Get
            Return _display
        End Get
        Set(ByVal Value As String)
            _display = Value
        End Set
    End Property


    Public Property [nodes]() As String
        Get
            Return _nodes
        End Get
        Set(ByVal Value As String)
            _nodes = Value
        End Set
    End Property

    ''' <summary>
    ''' Load never fills this; it gathers event description lines in a local string instead.
    ''' </summary>
    Public Property [desc]() As String
        Get
            Return _desc
        End Get
        Set(ByVal Value As String)
            _desc = Value
        End Set
    End Property


    Public Property [forward]() As String
        Get
            Return _forward
        End Get
        Set(ByVal Value As String)
            _forward = Value
        End Set
    End Property

End Class
