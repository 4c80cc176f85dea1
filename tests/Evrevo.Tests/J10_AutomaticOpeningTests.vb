Public Class J10_AutomaticOpeningTests
    ''' <summary>
    ''' Only the branch outside today's shifts: the opening inside them also needs the clock at a
    ''' fifth minute, which a test cannot set.
    ''' </summary>
    Public Sub Outside_todays_shifts_the_restaurant_stays_closed()
        Reset()
        Dim away = Now.AddHours(3).ToString("HH:00")
        Online("update restaurante set abre_1_" & Day() & " = @p0, fecha_1_" & Day() & " = @p0, abre_2_" & Day() & " = @p0, fecha_2_" & Day() & " = @p0", away)
        Dim main = StartMain()
        Tick(main.Timer2)
        Assert.Equal("RESTAURANTE FECHADO", main.bt_status_restaurante.Text)
        Assert.Equal("0", Online("select status_restaurante from restaurante").Rows(0)(0))
        Assert.Empty(Online("select * from log_comercio").Rows)
    End Sub

    Private Function Day() As String
        Return {"dom", "seg", "ter", "qua", "qui", "sex", "sab"}(Now.DayOfWeek)
    End Function
End Class
