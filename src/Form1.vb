''' <summary>
''' A rock-paper-scissors game form. Clicking one of three pictures stores the player's pick in
''' opjugador (1 rock, 2 paper, 3 scissors) and shows its name in Label2. Button4 then draws the
''' machine's pick, shows it in Label3 and calls Verganador. Verganador announces the result and
''' resets the player's pick, so each round needs a fresh click. On load, the random generator is
''' seeded and all five labels get one random color, while two other buttons call Show on acerca and
''' ayuda.
''' </summary>
Public Class Form1



    'CUANDO SE PRESIONE LLAMAR A LA FUNCION VERGANADOR Y ENVIARLE LA INSTRUCCION DE QUE ELIJA UN NUMERO ENTRE 1 Y 3
    'Valor 1 piedra
    'Valor 2 papel
    'Valor 3 tijera
    ''' <summary>
    ''' 0 for opjugador means no pick yet.
    ''' </summary>
    Public opjugador, opmaquina As Integer
    ''' <summary>
    ''' Used only by ColoRan, where it holds a value from 1 to 7.
    ''' </summary>
    Public randnum As Integer
   
    'Funcion para colores aleatorio
    Private Sub ColoRan()
        ' Rnd gives a value from 0 up to but not including 1, so Int(Rnd*7) is 0 to 6 and adding 1
        ' gives 1 to 7; for example Rnd 0.5 gives 3.5, then 3, then 4, which is Red, and 7 falls
        ' to Case Else, which is Lime.
        randnum = CInt(Int(Rnd() * 7) + 1)
        Select Case randnum
            Case 1
                Label1.ForeColor = Color.Aqua
                Label2.ForeColor = Color.Aqua
                Label3.ForeColor = Color.Aqua
                Label4.ForeColor = Color.Aqua
                Label5.ForeColor = Color.Aqua
            Case 2
                Label1.ForeColor = Color.Chocolate
                Label2.ForeColor = Color.Chocolate
                Label3.ForeColor = Color.Chocolate
                Label4.ForeColor = Color.Chocolate
                Label5.ForeColor = Color.Chocolate
            Case 3
                Label1.ForeColor = Color.Crimson
                Label2.ForeColor = Color.Crimson
                Label3.ForeColor = Color.Crimson
                Label4.ForeColor = Color.Crimson
                Label5.ForeColor = Color.Crimson
            Case 4
                Label1.ForeColor = Color.Red
                Label2.ForeColor = Color.Red
                Label3.ForeColor = Color.Red
                Label4.ForeColor = Color.Red
                Label5.ForeColor = Color.Red
            Case 5
                Label1.ForeColor = Color.Purple
                Label2.ForeColor = Color.Purple
                Label3.ForeColor = Color.Purple
                Label4.ForeColor = Color.Purple
                Label5.ForeColor = Color.Purple
            Case 6
                Label1.ForeColor = Color.Lavender
                Label2.ForeColor = Color.Lavender
                Label3.ForeColor = Color.Lavender
                Label4.ForeColor = Color.Lavender
                Label5.ForeColor = Color.Lavender
            Case Else
                Label1.ForeColor = Color.Lime
                Label2.ForeColor = Color.Lime
                Label3.ForeColor = Color.Lime
                Label4.ForeColor = Color.Lime
                Label5.ForeColor = Color.Lime
        End Select
    End Sub
    'Funcion para que la maquina elija un numero del 1-3
    Private Sub IA()
        ' Same scaling as ColoRan but over 3 values: Rnd 0.9 gives 2.7, then 2, then 3, which is
        ' scissors.
        opmaquina = CInt(Int(Rnd() * 3) + 1)
    End Sub

    Private Sub Verganador()


        ' The three winning pairs are rock over scissors, scissors over paper and paper over rock.
        If opjugador = 1 And opmaquina = 3 Then
            MsgBox("GANASTE")
        ElseIf opjugador = 3 And opmaquina = 2 Then
            MsgBox("GANASTE")
        ElseIf opjugador = 2 And opmaquina = 1 Then
            MsgBox("Ganaste")
        ElseIf opjugador = opmaquina Then
            MsgBox("EMPATE")
        ElseIf opjugador = 0 Then
            MsgBox("Seleccione una opcion")
        Else : MsgBox("Perdiste")
        End If

        ' Clearing the pick means pressing Button4 again without clicking a picture gives the
        ' "select an option" message instead of replaying the old choice.
        opjugador = 0

        Label2.Text = ""

    End Sub
    'EVENTOS
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Label2.Text = "piedra"
        opjugador = 1

    End Sub


    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Label2.Text = "papel"
        opjugador = 2
    End Sub
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Label2.Text = "tijera"
        opjugador = 3
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        IA()
        Select Case opmaquina
            Case 1
                Label3.Text = "piedra"
            Case 2
                Label3.Text = " papel"
            Case 3 'tijera
                Label3.Text = "tijera"
            Case Else
                MsgBox("error")
        End Select
        ' Must come after IA so Verganador compares against the newly drawn machine pick.
        Verganador()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        acerca.Show()
    End Sub

    Private Sub btnayuda_Click(sender As System.Object, e As System.EventArgs) Handles btnayuda.Click
        ayuda.Show()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run gives a different sequence; it runs before
        ' ColoRan, which is the first call to Rnd.
        Randomize()
        ColoRan()
    End Sub

    
End Class
