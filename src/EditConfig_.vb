''' <summary>
''' Editor of one signed configuration value with its own raw range (CTrackMin..CTrackMax) and an
''' info line (CView). CValue is the raw value; the box shows CValue / CNTScale. Changing the scale
''' or the ranges leaves CValue as it is (the page checks and fixes it itself); assigning CValue
''' limits it to CTrackMin..CTrackMax.
''' </summary>
Public Class EditConfig_
    Public Enum CVType
        正常显示
    End Enum
    ''' <summary>Raised with this editor as sender whenever CValue changes.</summary>
    Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)

    Private _value As Long              '原始值
    Private _scale As Long = 1
    Private _numMin As Double = 0
    Private _numMax As Double = 100
    Private _trackMin As Long = 0
    Private _trackMax As Long = 100
    Private _numRightMove, _rangeRightMove As Long
    ''' <summary>
    ''' ShowValue sets this while it writes into the slider and the box, so their ValueChanged
    ''' handlers skip SetValue; otherwise a clamped display (CValue 150 on a 0..100 slider shows
    ''' 100) would be written back and overwrite the raw value.
    ''' </summary>
    Private updating As Boolean         '内部控件由程序更新时为 True

    Public Sub New()
        InitializeComponent()
        ' Brings the controls in line with the field defaults (slider and box both 0..100, value
        ' 0) before the page sets any property.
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
            Return Label3.Text
        End Get
        Set(ByVal value As String)
            Label3.Text = value
        End Set
    End Property

    Public Property CView() As String
        Get
            Return Label4.Text
        End Get
        Set(ByVal value As String)
            Label4.Text = value
        End Set
    End Property

    Public Property CViewStyle() As CVType

    ''' <summary>Raw units per shown unit: shown value = CValue / CNTScale.</summary>
    Public Property CNTScale() As Long
        Get
            Return _scale
        End Get
        Set(ByVal value As Long)
            _scale = value
            ' Only the display is refreshed. CValue is not limited again, so it may now lie
            ' outside the new range.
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

    Public Property CTrackMin() As Long
        Get
            Return _trackMin
        End Get
        Set(ByVal value As Long)
            _trackMin = value
            ShowValue()
        End Set
    End Property

    Public Property CTrackMax() As Long
        Get
            Return _trackMax
        End Get
        Set(ByVal value As Long)
            _trackMax = value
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

    Public Property CValue() As Long
        Get
            Return _value
        End Get
        Set(ByVal value As Long)
            ' With the range 0..100, assigning 150 stores 100 and assigning -5 stores 0. If
            ' CTrackMax is below CTrackMin, the result is always CTrackMin.
            SetValue(Math.Max(_trackMin, Math.Min(_trackMax, value)))
        End Set
    End Property

    '以下两个属性把数字框（连同其后的标签）和范围标签（连同信息行）水平移动 N 个像素
    Public Property CNumRightMove() As Long
        Get
            Return _numRightMove
        End Get
        Set(ByVal value As Long)
            ' The change is applied as a difference from the last value, so assigning 10 and then
            ' 15 moves the controls 15 pixels in all, not 25.
            Shift(value - _numRightMove, NumericUpDown1, Label2, Label3, Label4)
            _numRightMove = value
        End Set
    End Property

    Public Property CRangeRightMove() As Long
        Get
            Return _rangeRightMove
        End Get
        Set(ByVal value As Long)
            Shift(value - _rangeRightMove, Label3, Label4)
            _rangeRightMove = value
        End Set
    End Property

    Private Sub Shift(ByVal dx As Long, ByVal ParamArray ctls() As Control)
        For Each c As Control In ctls
            c.Left += dx
        Next
    End Sub

    Private Sub SetValue(ByVal value As Long)
        ' The event is raised only on a real change, and after ShowValue, so handlers see the
        ' controls already updated.
        Dim changed As Boolean = (value <> _value)
        _value = value
        ShowValue()
        If changed Then RaiseEvent CValueChange(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Puts CValue into the slider and the box, each limited to its own range.</summary>
    Private Sub ShowValue()
        updating = True
        ' Using Max here keeps the slider's maximum from falling below its minimum when CTrackMax
        ' is set before CTrackMin.
        myTrackBar1.SetRange(_trackMin, Math.Max(_trackMin, _trackMax))
        myTrackBar1.Value = Math.Max(myTrackBar1.Minimum, Math.Min(myTrackBar1.Maximum, _value))
        NumericUpDown1.Maximum = CDec(Math.Max(_numMin, _numMax))
        NumericUpDown1.Minimum = CDec(_numMin)
        ' Example: CValue 1234 with CNTScale 10 shows 123.4. If CNumMax is 100, the box shows 100
        ' and CValue stays 1234. CNTScale must not be 0, or the quotient cannot become a Decimal.
        NumericUpDown1.Value = Math.Max(NumericUpDown1.Minimum, Math.Min(NumericUpDown1.Maximum, CDec(_value / _scale)))
        updating = False
    End Sub

    Private Sub myTrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myTrackBar1.ValueChanged
        ' The slider's value already lies in CTrackMin..CTrackMax.
        If Not updating Then SetValue(myTrackBar1.Value)
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Example: 12.35 with CNTScale 100 gives 1235. Unlike the CValue setter, nothing limits
        ' this to CTrackMin..CTrackMax, so only the box's own CNumMin..CNumMax bounds it.
        If Not updating Then SetValue(CLng(Math.Round(NumericUpDown1.Value * _scale)))
    End Sub
End Class
