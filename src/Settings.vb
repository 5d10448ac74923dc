''' <summary>
''' Holds application settings, an alarm list and a description line limit, and persists them as XML
''' through XmlSerializer. The shared load builds an instance from a file, and Save writes the
''' current instance back in the same shape. The XmlArrayItem attribute tells the serializer to
''' treat each AlarmList entry as a DefAlarm element. The serializer only handles public members, so
''' the private limit field is read and written through DescLineMax.
''' </summary>
Public Class Settings

    '===================================================================================================
    ' 定数
    '===================================================================================================
    Private Const DESC_LINE_MAX As Integer = 200

    '===================================================================================================
    ' 公開メンバ
    '===================================================================================================
    <Xml.Serialization.XmlArrayItem(GetType(DefAlarm))> _
    Public AlarmList As New ArrayList

    '===================================================================================================
    ' メンバ
    '===================================================================================================
    Private _descLineMax As Integer = DESC_LINE_MAX

    '-----------------------------------------------------------------------------------------------------
    ' 設定読み込み
    '-----------------------------------------------------------------------------------------------------
    Public Shared Function load(ByVal filename As String) As Settings
        ' This default instance, with the limit at 200 and an empty alarm list, is what gets
        ' returned when no file exists.
        Dim setting As Settings = New Settings()
        ' A missing file gives the defaults; Save writes what this reads back.
        If IO.File.Exists(filename) Then
            Dim fs As IO.FileStream = New IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
            Dim ser As Xml.Serialization.XmlSerializer
            ser = New Xml.Serialization.XmlSerializer(GetType(Settings))
            ' Deserialize creates a new Settings through the parameterless constructor, so an
            ' element missing from the file keeps its default value.
            setting = CType(ser.Deserialize(fs), Settings)
            fs.Close()
        End If
        Return setting
    End Function

    '-----------------------------------------------------------------------------------------------------
    ' 設定書き込み
    '-----------------------------------------------------------------------------------------------------
    Public Sub Save(ByVal filename As String)
        ' FileMode.Create replaces any existing file, so the file holds only this serialization.
        Dim fs As IO.FileStream = New IO.FileStream(filename, IO.FileMode.Create)
        Dim ser As Xml.Serialization.XmlSerializer
        ser = New Xml.Serialization.XmlSerializer(GetType(Settings))
        ' Writes AlarmList and DescLineMax, the public members the serializer handles.
        ser.Serialize(fs, Me)
        fs.Close()
    End Sub

    '===================================================================================================
    ' プロパティ
    '===================================================================================================

    '-----------------------------------------------------------------------------------------------------
    ' 説明文の高さ(RunAPのResultDescription)
    '-----------------------------------------------------------------------------------------------------
    Public Property DescLineMax() As Integer
        Get
            Return _descLineMax
        End Get
        Set(ByVal Value As Integer)
            ' No range check is made, so zero or negative values are stored and saved unchanged.
            _descLineMax = Value
        End Set
    End Property

End Class 'Settings
