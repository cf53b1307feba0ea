' Stand-in for the commercial DevComponents DotNetBar library, which no registry here serves: only the members that ezAssets uses, written from its callers.

Namespace DevComponents.Editors.DateTimeAdv
    ''' <summary>Value may be Nothing (Date.MinValue): it then shows empty until the user picks or types a date.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        Private _empty As Boolean

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            SetEmpty(True)
        End Sub

        Public ReadOnly Property MonthCalendar As New MonthCalendarSettings
        ''' <summary>
        ''' ButtonDropDown is never wired to the picker, so its Visible, Image and Shortcut change
        ''' nothing and the DateTimePicker's own drop-down button always shows. In DotNetBar,
        ''' ButtonDropDown.Visible shows or hides that button.
        ''' </summary>
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle

        Public Shadows Property Value As Date
            Get
                Return If(_empty, Date.MinValue, MyBase.Value)
            End Get
            Set(v As Date)
                If v < MinDate OrElse v > MaxDate Then SetEmpty(True) : Return
                SetEmpty(False)
                MyBase.Value = v
            End Set
        End Property

        Private Sub SetEmpty(empty As Boolean)
            _empty = empty
            CustomFormat = If(empty, " ", Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern)
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If _empty Then SetEmpty(False)
            MyBase.OnValueChanged(e)
        End Sub

        Protected Overrides Sub OnCloseUp(e As EventArgs)
            If _empty Then SetEmpty(False)
            MyBase.OnCloseUp(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If _empty AndAlso (Char.IsDigit(ChrW(e.KeyValue)) OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then SetEmpty(False)
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>DateTimeInput.MonthCalendar: the popup calendar's settings; stored only.</summary>
    Public Class MonthCalendarSettings
        Public Property AnnuallyMarkedDates As Date()
        Public Property MarkedDates As Date()
        Public Property MonthlyMarkedDates As Date()
        Public Property WeeklyMarkedDays As DayOfWeek()
        Public Property CalendarDimensions As Size
        Public Property DisplayMonth As Date
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
    End Class
End Namespace
