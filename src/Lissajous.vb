''' <summary>
''' Stores a phase and two integer frequencies, and samples the curve x = sin(hf·t + fi), y =
''' sin(vf·t) as Single points. The constructor and the three properties only read and write those
''' fields. berekenTekening reads the fields at each call, so a change made through a property shows
''' on the next call.
''' </summary>
Public Class Lissajous
    Private fi As Double
    Private hf As Integer
    Private vf As Integer
    Public Sub New(ByVal fi As Double, ByVal hf As Integer, ByVal vf As Integer)
        Me.fi = fi
        Me.hf = hf
        Me.vf = vf
    End Sub
    Public Property Fase() As Double
        Get
            Return Me.fi
        End Get
        Set(ByVal Value As Double)
            Me.fi = Value
        End Set
    End Property

    Public Property Horizontalefrequentie() As Integer
        Get
            Return Me.hf
        End Get
        Set(ByVal Value As Integer)
            Me.hf = Value
        End Set
    End Property

    Public Property Verticalefrequentie() As Integer
        Get
            Return Me.vf
        End Get
        Set(ByVal Value As Integer)
            Me.vf = Value
        End Set
    End Property

    ' One full period in 200 steps; point 200 equals point 0, so the curve closes.
    Public Function berekenTekening() As SinglePoint()
        ' Upper bound 200 gives 201 slots, with indices 0 through 200.
        Dim punten(200) As SinglePoint
        Dim i As Integer
        For i = 0 To 200
            ' For example, i = 50 gives t = π/2.
            Dim t As Double = 2 * System.Math.PI * i / 200
            punten(i) = New SinglePoint(Convert.ToSingle(System.Math.Sin(Me.hf * t + Me.fi)), Convert.ToSingle(System.Math.Sin(Me.vf * t)))
        Next i
        Return punten
    End Function
End Class
