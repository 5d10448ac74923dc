''' <summary>
''' This class is used to load and save trapd.conf file.
''' In Load phase we parse the Action chunck in trapd.conf file
''' and keep in this object.
''' </summary>
Public Class DefAction
    Private _timeout As String
    Private _title As String
    Private _command As String
    Private _desc As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Resets title, command and description, but timeout keeps its value.
    ''' </summary>
    Public Sub clear()
        _title = Nothing
        _command = Nothing
        _desc = Nothing
    End Sub

    ''' <summary>
    ''' desc starts as "" here, but as Nothing after the parameterless constructor or clear. Load
    ''' keeps the description separately and never sets desc.
    ''' </summary>
    Public Sub New(ByVal timeout As String, ByVal title As String, ByVal command As String)
        _timeout = timeout
        _title = title
        _command = command
        _desc = ""
    End Sub

    Public Property [command]() As String
        Get
            Return _command
        End Get
        Set(ByVal Value As String)
            _command = Value
        End Set
    End Property


    Public Property [timeout]() As String
        Get
            Return _timeout
        End Get
        Set(ByVal Value As String)
            _timeout = Value
        End Set
    End Property

    Public Property [title]() As String
        Get
            Return _title
        End Get
        Set(ByVal Value As String)
            _title = Value
        End Set
    End Property

    Public Property [desc]() As String
        Get
            Return _desc
        End Get
        Set(ByVal Value As String)
            _desc = Value
        End Set
    End Property


End Class
