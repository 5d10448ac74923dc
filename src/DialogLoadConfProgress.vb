''' <summary>
''' Shows a progress dialog that loads a configuration file. The caller sets filename, confData and
''' conf before showing it, and the Load event starts a timer whose first tick calls
''' TrapdConfFile.Load with the progress bar and the abort flag. Cancel sets the flag that aborted
''' reports. The dialog closes itself after the load whether it finished or failed.
''' </summary>
Public Class DialogLoadConfProgress

    ' properties
    Private fn As String
    Private data As TrapdConfData = Nothing
    Private config As Settings = Nothing
    Private bAborted As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ' properties
    Public Property filename() As String
        Get
            Return fn
        End Get
        Set(ByVal Value As String)
            fn = Value
        End Set
    End Property

    Public Property confData() As TrapdConfData
        Get
            Return data
        End Get
        Set(ByVal Value As TrapdConfData)
            data = Value
        End Set
    End Property

    Public Property conf() As Settings
        Get
            Return config
        End Get
        Set(ByVal Value As Settings)
            config = Value
        End Set
    End Property

    Public ReadOnly Property aborted() As Boolean
        Get
            Return bAborted
        End Get
    End Property

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        bAborted = True
    End Sub

    Private Sub DialogLoadConfProgress_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Reset on each showing, so a Cancel from an earlier use of the same instance does not
        ' carry over.
        bAborted = False
        TimerTrigger.Enabled = True
    End Sub

    Private Sub TimerTrigger_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerTrigger.Tick
        ' Disabling first makes the load run once per showing. Deferring it to the tick lets the
        ' form appear before loading starts.
        TimerTrigger.Enabled = False
        Try
            TrapdConfFile.Load(filename, confData, ProgressBar, config, bAborted)
        Catch ex As Exception
            ' An exception is shown to the user instead of being raised, and the dialog still
            ' closes below.
            MessageBox.Show(ex.Message, "読込エラー", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        Me.Close()
    End Sub
End Class
