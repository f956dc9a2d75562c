''' <summary>
''' Draws a Lissajous figure on the panel doek and can animate a blue marker along it. SinglePoint
''' is a mutable holder for one X/Y coordinate pair. The radio-button handlers change the
''' frequencies or phase of the Lissajous object l and repaint. The start and stop buttons toggle a
''' 100 ms timer, whose ticks advance the marker index loper and repaint. The paint handler takes a
''' fresh point array from l on every repaint.
''' </summary>
Public Class SinglePoint
    Private x As Single
    Private y As Single
    Public Sub New(ByVal x As Single, ByVal y As Single)
        Me.x = x
        Me.y = y
    End Sub
    Public Property Xval() As Single
        Get
            Return Me.x
        End Get
        Set(ByVal Value As Single)
            Me.x = Value
        End Set
    End Property

    Public Property Yval() As Single
        Get
            Return Me.y
        End Get
        Set(ByVal Value As Single)
            Me.y = Value
        End Set
    End Property
End Class
Partial Public Class LissajousForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Assigned in Load, which runs before the first Paint that dereferences it.
    ''' </summary>
    Private l As Lissajous
    ''' <summary>
    ''' Interval is 100 ms; it starts disabled and only Button1 and Button2 switch it.
    ''' </summary>
    Private t As New System.Timers.Timer(100)
    ''' <summary>
    ''' Index into the point array for the marker; it cycles from 0 to 199.
    ''' </summary>
    Private loper As Integer = 0
    Private Sub doek_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles doek.Paint
        Dim gr As Graphics = e.Graphics
        ' The width 0.02 is in world units, so line thickness scales with the panel.
        Dim pen1 As New Pen(Color.Red, 0.02F)
        Dim pen2 As New Pen(Color.Gray, 0.02F)
        ' Maps the square from -1.2 to 1.2 onto the client area, with y growing upward; e.g. width
        ' 480 gives 200 pixels per unit. Because the translation is applied first, x = -1.2 lands
        ' on pixel 0 and x = 1.2 on pixel 480.
        gr.ScaleTransform(Convert.ToSingle(doek.ClientSize.Width / 2.4), Convert.ToSingle(-doek.ClientSize.Height / 2.4))
        gr.TranslateTransform(1.2F, -1.2F)
        gr.DrawLine(pen1, -1.2F, 0.0F, 1.2F, 0.0F)
        gr.DrawLine(pen1, 0.0F, -1.2F, 0.0F, 1.2F)
        Dim i As Integer
        Dim punten() As SinglePoint = l.berekenTekening()
        ' Starting at 1 joins each point to its predecessor; an array of one point draws no
        ' segment.
        For i = 1 To punten.GetUpperBound(0)
            gr.DrawLine(pen2, punten(i - 1).Xval, punten(i - 1).Yval, punten(i).Xval, punten(i).Yval)
        Next i
        If t.Enabled Then
            ' A 0.1-unit disc centred on the marker's point, drawn only while animating.
            gr.FillEllipse(Brushes.Blue, punten(loper).Xval - 0.05F, punten(loper).Yval - 0.05F, 0.1F, 0.1F)
        End If
        pen1.Dispose()
        pen2.Dispose()
    End Sub

    Private Sub hf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hf1.Click, hf2.Click, hf3.Click, hf4.Click, hf5.Click
        ' The button caption is parsed as the integer, so captions must be plain digits.
        l.Horizontalefrequentie = Convert.ToInt32(DirectCast(sender, System.Windows.Forms.RadioButton).Text)
        doek.Invalidate()
    End Sub

    Private Sub vf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vf1.Click, vf2.Click, vf3.Click, vf4.Click, vf5.Click
        l.Verticalefrequentie = Convert.ToInt32(DirectCast(sender, System.Windows.Forms.RadioButton).Text)
        doek.Invalidate()
    End Sub

    Private Sub gr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gr1.Click, gr2.Click, gr3.Click, gr4.Click, gr5.Click
        ' Converts the caption from degrees to radians, e.g. "90" gives π/2.
        l.Fase = System.Math.PI * Convert.ToSingle(DirectCast(sender, System.Windows.Forms.RadioButton).Text) / 180
        doek.Invalidate()
    End Sub

    Private Sub LissajousForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Voer hier eventuele initialisaties uit
        'Kleur van het witte doek aanpassen
        doek.BackColor = Color.White
        doek.BorderStyle = BorderStyle.FixedSingle
        l = New Lissajous(0.0, 1, 1)  'objectvariabele l een nieuw Lissajousobject laten refereren.
        hf1.Checked = True            'selecteren van de startinstellingen
        vf1.Checked = True
        gr1.Checked = True
        ' Stop stays unavailable until Start is pressed, so only one of the two buttons is enabled
        ' at a time.
        Button2.Enabled = False
        ' The handler is attached once here, and runs on the window's thread. Start and Stop only toggle Enabled.
        t.SynchronizingObject = Me
        AddHandler t.Elapsed, AddressOf TimerFired
    End Sub
    Public Sub TimerFired(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        ' Wraps after 199 back to 0.
        loper = (loper + 1) Mod 200
        doek.Invalidate()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button2.Enabled = True
        Button1.Enabled = False
        t.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button2.Enabled = False
        Button1.Enabled = True
        t.Enabled = False
    End Sub
End Class
