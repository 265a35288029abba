''' <summary>
''' Drives the rock-paper-scissors window Form1 through its own controls and checks the results
''' against Veredicto, which applies the rules. Clic raises a picture box's Click through the
''' protected OnClick. Jugar presses the play button and returns the message text. It does this with
''' a timer that ticks inside the modal loop, reads the private field msgbox_text and closes that
''' window. The tests cover startup, one full round, machine picks across restarts, all nine choice
''' pairs, and the help and about windows.
''' </summary>
Public Class PPTTests

    ''' <summary>
    ''' Index plus one numbers the choices 1 piedra, 2 papel, 3 tijera, and jugada Mod 3 in the
    ''' pairs test follows the same order.
    ''' </summary>
    Private Shared ReadOnly Opciones As String() = {"piedra", "papel", "tijera"}

    ' Lo que dicen las reglas: 1 piedra gana a 3 tijera, 3 gana a 2 papel, 2 gana a 1.
    Private Shared Function Veredicto(tu As String, enemigo As String) As String
        ' For "papel" against "piedra", a = 2 and b = 1, which matches (a = 2 And b = 1), so the
        ' result is GANASTE; a name not in Opciones becomes 0.
        Dim a As Integer = Array.IndexOf(Opciones, tu) + 1
        Dim b As Integer = Array.IndexOf(Opciones, enemigo) + 1
        If a = b Then Return "EMPATE"
        If (a = 1 And b = 3) Or (a = 3 And b = 2) Or (a = 2 And b = 1) Then Return "GANASTE"
        ' Casing differs from the form's text, so callers compare with ignoreCase.
        Return "Perdiste"
    End Function

    Private Shared Sub Clic(imagen As PictureBox)
        ' OnClick is protected, so reflection calls it on the instance to raise Click as a user
        ' click would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(imagen, {EventArgs.Empty})
    End Sub

    ' Presiona Jugar y devuelve el texto del MsgBox, que un Timer lee y cierra dentro del bucle modal.
    Private Shared Function Jugar(f As Form1) As String
        Dim texto As String = Nothing
        ' The Tick handler only runs while a message loop pumps, which the modal message box
        ' supplies.
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each abierta As Form In Application.OpenForms
                                       Dim campo = abierta.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       If campo IsNot Nothing Then
                                           texto = CStr(campo.GetValue(abierta))
                                           ' Closing the window ends its modal loop, so
                                           ' PerformClick below can return.
                                           abierta.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        ' If no window with msgbox_text opens, the timer never fires in time and Nothing is
        ' returned.
        f.Button4.PerformClick()
        ' Disposing stops the timer so it cannot close windows during later calls.
        reloj.Dispose()
        Return texto
    End Function

    <Fact>
    Public Sub ElProgramaAbreForm1ConEtiquetasDeUnColorYTerminaAlCerrarla()
        ' Run blocks in the real startup's message loop until Form1 closes, which the timer does
        ' after 200 ms.
        Dim app As New Global.PPT.My.MyApplication()
        Dim principal As Form1 = Nothing
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   ' Stopping first makes the handler act once.
                                   reloj.Stop()
                                   principal = Application.OpenForms.OfType(Of Form1)().Single()
                                   principal.Close()
                               End Sub
        reloj.Start()
        app.Run({})
        reloj.Dispose()
        ' All five labels must share one ForeColor from the seven listed.
        Dim colores = {principal.Label1, principal.Label2, principal.Label3, principal.Label4, principal.Label5}.Select(Function(l) l.ForeColor).Distinct().ToList()
        Assert.Single(colores)
        Assert.Contains(colores(0), {Color.Aqua, Color.Chocolate, Color.Crimson, Color.Red, Color.Purple, Color.Lavender, Color.Lime})
        Assert.Equal("PPT! (Piedra,papel o tijera)", principal.Text)
    End Sub

    <Fact>
    Public Sub ElegirYJugarDaElVeredictoYBorraLaEleccion()
        Using f As New Form1()
            f.Show()
            Clic(f.PictureBox1)
            Assert.Equal("piedra", f.Label2.Text)
            Dim texto = Jugar(f)
            Dim enemigo = f.Label3.Text.Trim()
            Assert.Contains(enemigo, Opciones)
            Assert.Equal(Veredicto("piedra", enemigo), texto, ignoreCase:=True)
            ' After a round the choice is cleared, so a second play without choosing returns the
            ' prompt.
            Assert.Equal("", f.Label2.Text)
            Assert.Equal(0, f.opjugador)
            Assert.Equal("Seleccione una opcion", Jugar(f))
        End Using
    End Sub

    <Fact>
    Public Sub CadaArranqueDaOtraSerieDeJugadasDeLaMaquina()
        Dim series As New List(Of String)
        For arranque = 1 To 2
            ' Rnd(-1) resets the generator to a fixed state, so the series can differ only if the
            ' form reseeds.
            Rnd(-1) ' el generador en el mismo estado fijo, como al abrir el programa
            Using f As New Form1()
                f.Show()
                Dim serie = ""
                For jugada = 1 To 20
                    Jugar(f)
                    ' The first letter of each machine pick builds a 20-letter series.
                    serie &= f.Label3.Text.Trim().Substring(0, 1)
                Next
                series.Add(serie)
            End Using
        Next
        Assert.NotEqual(series(0), series(1))
    End Sub

    <Fact>
    Public Sub CadaParDeEleccionesDaElVeredictoDeLasReglas()
        Dim pares As New HashSet(Of String)
        Using f As New Form1()
            f.Show()
            Dim cajas = {f.PictureBox1, f.PictureBox2, f.PictureBox3}
            ' Cycles piedra, papel, tijera until all 9 pairs appear; 300 rounds is the limit,
            ' after which the final assert fails.
            For jugada = 0 To 299
                If pares.Count = 9 Then Exit For
                Clic(cajas(jugada Mod 3))
                Dim tu = f.Label2.Text
                Assert.Equal(Opciones(jugada Mod 3), tu)
                Dim texto = Jugar(f)
                Dim enemigo = f.Label3.Text.Trim()
                Assert.Equal(Veredicto(tu, enemigo), texto, ignoreCase:=True)
                pares.Add(tu & "-" & enemigo)
            Next
        End Using
        Assert.Equal(9, pares.Count)
    End Sub

    <Fact>
    Public Sub AyudaEInfoAbrenSusVentanasCadaVez()
        Using f As New Form1()
            f.Show()
            ' A second pass checks that both windows open again after being closed.
            For vez = 1 To 2
                f.btnayuda.PerformClick()
                f.Button2.PerformClick()
                Dim ayudaAbierta = Application.OpenForms.OfType(Of ayuda)().Single()
                Dim acercaAbierta = Application.OpenForms.OfType(Of acerca)().Single()
                Assert.Equal("Ayuda", ayudaAbierta.Text)
                ' Compares sizes, since the loaded bitmap is a separate object from the resource.
                Assert.Equal(Global.PPT.My.Resources.Resources.weldatix_logo.Size, acercaAbierta.PictureBox1.BackgroundImage.Size)
                ayudaAbierta.Close()
                acercaAbierta.Close()
            Next
        End Using
    End Sub
End Class
