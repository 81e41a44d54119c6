''' <summary>
''' Editor of one configuration value: caption, slider, number box, unit and range text. The slider
''' works in raw units and the box in shown units (raw / CNTScale), and each follows the other.
''' CTrackValue is the raw configuration word. A value outside CNumMin..CNumMax (shown units) is
''' shown and read as the nearer end, but the value last assigned is kept, so the page may set the
''' range before or after the value.
''' </summary>
Public Class MyControl
    Public Enum CVType
        正常显示
        显示时间
    End Enum
    ''' <summary>Raised when the slider value changes, by the user or through the properties.</summary>
    Public Event myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As EventArgs)

    Private _value As Long              '最后设定的原始值
    Private _scale As Long = 1
    Private _numMin As Double = 0
    Private _numMax As Double = 100
    Private _range As String = ""
    Private _viewStyle As CVType = CVType.正常显示
    Private _numRightMove, _rangeRightMove, _trackBarRightMove As Long
    Private updating As Boolean         '内部控件由程序更新时为 True

    Public Sub New()
        InitializeComponent()
        ShowValue()
    End Sub

    Public Property CName() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    Public Property CUnit() As String
        Get
            Return Label2.Text
        End Get
        Set(ByVal value As String)
            Label2.Text = value
        End Set
    End Property

    Public Property CRange() As String
        Get
            Return _range
        End Get
        Set(ByVal value As String)
            _range = value
            ShowValue()
        End Set
    End Property

    ''' <summary>Raw units per shown unit: shown value = CTrackValue / CNTScale.</summary>
    Public Property CNTScale() As Long
        Get
            Return _scale
        End Get
        Set(ByVal value As Long)
            _scale = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMin() As Double
        Get
            Return _numMin
        End Get
        Set(ByVal value As Double)
            _numMin = value
            ShowValue()
        End Set
    End Property

    Public Property CNumMax() As Double
        Get
            Return _numMax
        End Get
        Set(ByVal value As Double)
            _numMax = value
            ShowValue()
        End Set
    End Property

    Public Property CNumIncrement() As Double
        Get
            Return NumericUpDown1.Increment
        End Get
        Set(ByVal value As Double)
            NumericUpDown1.Increment = value
        End Set
    End Property

    Public Property CNumPoint() As Integer
        Get
            Return NumericUpDown1.DecimalPlaces
        End Get
        Set(ByVal value As Integer)
            NumericUpDown1.DecimalPlaces = value
        End Set
    End Property

    ''' <summary>The raw value, CNumMin * CNTScale .. CNumMax * CNTScale.</summary>
    Public Property CTrackValue() As Long
        Get
            Return Math.Max(TrackMin, Math.Min(TrackMax, _value))
        End Get
        Set(ByVal value As Long)
            _value = value
            ShowValue()
        End Set
    End Property

    ''' <summary>显示时间 adds the value as hh:mm:ss (seconds) after the range text.</summary>
    Public Property CViewStyle() As CVType
        Get
            Return _viewStyle
        End Get
        Set(ByVal value As CVType)
            _viewStyle = value
            ShowValue()
        End Set
    End Property

    '以下三个属性把数字框（连同单位和范围标签）、范围标签和滑块水平移动 N 个像素
    Public Property CNumRightMove() As Long
        Get
            Return _numRightMove
        End Get
        Set(ByVal value As Long)
            Shift(value - _numRightMove, NumericUpDown1, Label2, Label3)
            _numRightMove = value
        End Set
    End Property

    Public Property CRangeRightMove() As Long
        Get
            Return _rangeRightMove
        End Get
        Set(ByVal value As Long)
            Shift(value - _rangeRightMove, Label3)
            _rangeRightMove = value
        End Set
    End Property

    Public Property CTrackBarRightMove() As Long
        Get
            Return _trackBarRightMove
        End Get
        Set(ByVal value As Long)
            Shift(value - _trackBarRightMove, myTrackBar1)
            _trackBarRightMove = value
        End Set
    End Property

    '设计时的初值，控件本身不用
    Public Property CTrackValue_init() As Double
    Public Property CUnit_init() As String

    Private ReadOnly Property TrackMin() As Long
        Get
            Return CLng(Math.Round(_numMin * _scale))
        End Get
    End Property

    Private ReadOnly Property TrackMax() As Long
        Get
            Return Math.Max(TrackMin, CLng(Math.Round(_numMax * _scale)))
        End Get
    End Property

    Private Sub Shift(ByVal dx As Long, ByVal ParamArray ctls() As Control)
        For Each c As Control In ctls
            c.Left += dx
        Next
    End Sub

    ''' <summary>Puts CTrackValue into the slider, the box and (显示时间) the range label.</summary>
    Private Sub ShowValue()
        Dim v As Long = CTrackValue
        updating = True
        myTrackBar1.SetRange(TrackMin, TrackMax)
        myTrackBar1.Value = v
        NumericUpDown1.Maximum = CDec(TrackMax / _scale)
        NumericUpDown1.Minimum = CDec(TrackMin / _scale)
        NumericUpDown1.Value = CDec(v / _scale)
        updating = False
        If _viewStyle = CVType.显示时间 Then
            Label3.Text = _range & "  " & TimeSpan.FromSeconds(v / _scale).ToString("hh\:mm\:ss")
        Else
            Label3.Text = _range
        End If
    End Sub

    Private Sub myTrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTrackBar1.ValueChanged
        If Not updating Then
            _value = myTrackBar1.Value
            ShowValue()
        End If
        RaiseEvent myTrackBar1_ValueChange(Me, e)
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If updating Then Exit Sub
        _value = CLng(Math.Round(NumericUpDown1.Value * _scale))
        ShowValue()
    End Sub
End Class
