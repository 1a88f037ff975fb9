''' <summary>
''' Round marker: an 11 by 11 control that draws a ring in PenColor.
''' </summary>
Public Class Punto
    Dim MiColor As Color = Color.White      'Color por Default punto blanco

    Property PenColor() As Color                'Defini la Propiedad punto de color de borde del punto... no funciona con relleno
        Get
            Return MiColor
        End Get
        Set(ByVal Value As Color)

            ' A new colour appears only on the next paint.
            MiColor = Value

        End Set
    End Property

    Sub New()                               'Creacion del Control

        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Location = New Point(-50, -50)
        ' Starts at (-50, -50), outside the parent's visible area, until the caller moves it.
        ClientSize = New Size(11, 11)
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)      'Codigo de Graficacion del Control
        Dim myPen As Pen = New Pen(MiColor, 3)                      'Define la Pluma Punto de Color
        ' A 3-pixel pen centred on the 8 by 8 outline spans about 0.5 to 10.5, so the ring fits
        ' the 11-pixel client area.
        Dim myRectangle As Rectangle = New Rectangle(1, 1, 8, 8)    'Tamaño del Elemento Grafico

        MyBase.OnPaint(e)

        e.Graphics.DrawEllipse(myPen, myRectangle)                  'Grafica el Círculo
        myPen.Dispose()

    End Sub


End Class
