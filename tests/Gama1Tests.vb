Public Class Gama1Tests

    ' The program as README starts it, in a child process: Salir calls End.
    <Fact>
    Public Sub AbreLaVentanaYSalirLaCierra()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Gammamatch.exe")
        Using programa As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim ventana As String = Xdotool("search --sync --onlyvisible --name ""^Gamma match XX9ZZZ Juan$""").Split(ControlChars.Lf)(0)
                ' Focus starts on luz1 (TabIndex 24); Tab passes Button2 and Button3 to salir1.
                Xdotool("windowfocus --sync " & ventana & " key Tab Tab Tab space")
                Assert.True(programa.WaitForExit(30000), "Salir did not end the program")
                Assert.Equal(0, programa.ExitCode)
            Finally
                If Not programa.HasExited Then programa.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CalcularGammaMuestraCapacidadLargoYAntenas()
        Using form As Form = Calculado()
            Dim resultados() As String = {"Textbox8", "Textbox9", "TextBox10", "TextBox11", "TextBox12"}
            Dim esperados() As Double = {318.54, 203.71, 5.176, 10.352, 21.334}
            For i As Integer = 0 To 4
                Assert.Equal(esperados(i), Double.Parse(form.Controls(resultados(i)).Text), 2)
            Next
        End Using
        ' Under Mono a disposed form's window goes when messages are pumped; the start test must not find it.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub BorrarDatosVaciaLasDoceCajas()
        Using form As Form = Calculado()
            CType(form.Controls("Button2"), Button).PerformClick()
            For i As Integer = 1 To 12
                Assert.Equal("", form.Controls("TextBox" & i).Text)
            Next
        End Using
        Application.DoEvents()
    End Sub

    ' Gama1 shown, the seven figures typed in and Calcular gamma clicked.
    Private Shared Function Calculado() As Form
        Dim form As New Gamma_match.Gama1()
        form.Show()
        Dim datos() As String = {"14.2", "25", "10", "50", "2.5", "1.27", "15"}
        For i As Integer = 0 To 6
            form.Controls("TextBox" & (i + 1)).Text = datos(i)
        Next
        CType(form.Controls("Button3"), Button).PerformClick()
        Return form
    End Function

    Private Shared Function Xdotool(argumentos As String) As String
        Dim info As New ProcessStartInfo("timeout", "60 xdotool " & argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using orden As Process = Process.Start(info)
            Dim salida As String = orden.StandardOutput.ReadToEnd()
            orden.WaitForExit()
            Assert.Equal(0, orden.ExitCode)
            Return salida.Trim()
        End Using
    End Function
End Class
