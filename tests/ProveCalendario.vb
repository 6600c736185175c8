Imports calendario
Imports calendario.My

Public Class ProveCalendario
    Private Shared ReadOnly Forms As MyProject.MyForms = MyProject.Forms

    ''' <summary>The start command opens avvio; a click on Fine ends the program.</summary>
    <Fact> Public Sub Avvio_si_apre_e_Fine_chiude_il_programma()
        Dim p As Process = Process.Start("sh", Radice() & "avvia.sh calendario")
        Try
            Dim finestra As String = Xdotool("search --sync --onlyvisible --name ""Le misure del tempo""")
            Xdotool("mousemove --window " & finestra & " 680 489 click 1")
            Assert.True(p.WaitForExit(10000))
        Finally
            If Not p.HasExited Then p.Kill()
        End Try
    End Sub

    <Fact> Public Sub Avvio_il_clock_segue_l_ora()
        Dim avvio As Global.calendario.avvio = Gui.Run(Function()
                                                           Forms.avvio.Show()
                                                           Return Forms.avvio
                                                       End Function)
        Gui.Wait(Function() avvio.etiLink.Values.Text <> "ciao")
        Dim primo As String = Gui.Run(Function() avvio.etiLink.Values.Text)
        Gui.Wait(Function() avvio.etiLink.Values.Text <> primo)
        Gui.Run(Sub()
                    Assert.Equal(Format(Now, "long date"), avvio.etiLink.Values.ExtraText)
                    Assert.Equal(Format(Now, "long time"), avvio.etiLink.Values.Text)
                    Assert.Equal(Now.Minute, myMin)
                    Assert.Equal(Now.Hour, myHour)
                End Sub)
    End Sub

    Friend Shared Function Radice() As String
        Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../"))
    End Function

    Friend Shared Function Xdotool(ByVal argomenti As String) As String
        Dim p As Process = Process.Start(New ProcessStartInfo("timeout", "20 xdotool " & argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim uscita As String = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        Return uscita.Split(CChar(vbLf))(0)
    End Function
End Class
