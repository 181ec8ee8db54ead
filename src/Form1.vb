Public Class Form1

    'pasar segundos a horas minutos y segundos
    Private Function SegundosFormateadosHoras(ByVal CuantidadSegundos As Integer) As String
        Dim cadena As String = ""
        'primero es necesario sacar las horas
        Dim h As Integer = CuantidadSegundos \ 3600
        'una vez que tenemos las horas, se las damos formato
        cadena = String.Format("{0:D2}", h) & ":"
        'calcular cuantos minutos sobran
        'para calcular restamos a la cantidad de segundos cuantos se han quedado
        CuantidadSegundos -= CInt(h * 3600)
        'calculamos los minutos
        Dim m As Integer = CuantidadSegundos \ 60
        'añadimos los minutos a la cadena
        cadena += String.Format("{0:D2}", m) & ":"
        'una vez obtenidos los minutos, calculamos cuantos segundos sobran
        CuantidadSegundos -= CInt(m * 60)
        'con la cantidad de segundos que resten podemos sacar los segundos 
        Dim s As Integer = CuantidadSegundos
        cadena = cadena & String.Format("{0:D2}", s)
        Return cadena
    End Function

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                 Handles MyBase.Load
        LBACTUAL.Text = Date.Now.ToLongTimeString()
        ' The designer enables the timer, so it is turned off here and the count starts only with
        ' Button1.
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        'para que la etiqueta con la hora actual vaya cambiando
        LBACTUAL.Text = Date.Now.ToLongTimeString
        ' Converting through the long time string drops the date part, so the comparison below is
        ' between two times of the same day, like the entered time.
        Dim HACTUAL1 As Date = Date.Now.ToLongTimeString()
        'para ignorar cuando el valor de un objeto no en correcto al hacer una comparación
        On Error Resume Next
        'para la hora de partida
        ' A dispatch time that is not a time (empty or partly typed) would convert as midnight, so
        ' the count is left as it is.
        If Not IsDate(TXTRESTA.Text) Then Exit Sub
        Dim restap1 As Date = TXTRESTA.Text
        On Error Resume Next
        'sacamos los resultados, la diferencia de tiempo entre la hora de partida
        'y la local
        If HACTUAL1 > restap1 Then
            Dim HR1 As Integer = DateDiff(DateInterval.Second, restap1, HACTUAL1)
            ' The difference is under a day, so the "HH:MM:SS" text converts back to a time. For
            ' example, 5430 s gives "01:30:30", which is 1*60+30 = 90 minutes, with the seconds
            ' dropped.
            Dim hsresultado1 As Integer = Hour(SegundosFormateadosHoras(HR1))
            Dim minres1 As Integer = Minute(SegundosFormateadosHoras(HR1))

            LBTIEMPOS1.Text = hsresultado1 * 60 + minres1

        End If

        ' When both times are equal neither branch runs, so the label keeps its last value.
        If restap1 > HACTUAL1 Then
            Dim HR1 As Integer = DateDiff(DateInterval.Second, HACTUAL1, restap1)
            Dim hsresultado1 As Integer = Hour(SegundosFormateadosHoras(HR1))
            Dim minres1 As Integer = Minute(SegundosFormateadosHoras(HR1))

            LBTIEMPOS1.Text = hsresultado1 * 60 + minres1

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Enabled = True
        Button1.Hide()
        Button2.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timer1.Enabled = False
        LBTIEMPOS1.Text = "0"
        Button2.Hide()
        Button1.Show()
    End Sub
End Class
