''' <summary>
''' Represents a user control which displays a progress bar for the user 
''' </summary>
Partial Public Class EasyProgress

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.SetStyle(System.Windows.Forms.ControlStyles.DoubleBuffer, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, True)

    End Sub

    ''' <summary>
    ''' Minimum and Maximum only take effect the next time Value is set. Changing them does not
    ''' resize the bar.
    ''' </summary>
    Dim intProgressMinimum As Integer = 0
    Dim intProgressMaximum As Integer = 100
    Dim intProgressValue As Integer = 0

    ''' <summary>
    ''' Gets or sets a value the control uses as the minimum value of the range of values in the control
    ''' </summary>
    ''' <returns>A value that represents the minimum value of the range of values contained in the control</returns>
    Public Property Minimum() As Integer
        Get
            Return intProgressMinimum
        End Get
        Set(ByVal value As Integer)
            intProgressMinimum = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a value the control uses as the maximum value of the range of values in the control
    ''' </summary>
    ''' <returns>A value that represents the maximum value of the range of values contained in the control</returns>
    Public Property Maximum() As Integer
        Get
            Return intProgressMaximum
        End Get
        Set(ByVal value As Integer)
            intProgressMaximum = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the backcolor of the progress bar.
    ''' </summary>
    ''' <returns>A value that represents the color displayed on the control's background</returns>
    Public Property BarColor() As Color
        Get
            Return pic_Bar.BackColor
        End Get
        Set(ByVal Value As Color)
            pic_Bar.BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value which represent the current state of progress.
    ''' </summary>
    ''' <returns>A value that represents the currently set state of the progress bar</returns>
    Public Property Value() As Integer
        Get
            Return intProgressValue
        End Get
        Set(ByVal value As Integer)
            intProgressValue = value
            ' Equal Minimum and Maximum would divide by zero, so in that case the bar keeps its
            ' current width.
            If intProgressMaximum - intProgressMinimum <> 0 Then
                ' The bar width is the panel width times Value over the range, e.g. 384 * 25 / 100
                ' = 96 pixels. Minimum is subtracted from Value first.
                pic_Bar.Width = CInt((pnl_Progress.Width * (intProgressValue - intProgressMinimum)) / (intProgressMaximum - intProgressMinimum))
            End If
        End Set
    End Property
End Class
