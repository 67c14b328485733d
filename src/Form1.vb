''' <summary>
''' Runs a shooting game on one form. A grid of 40 enemy picture boxes sweeps side to side and steps
''' down, and the player's ship follows the mouse. Shots come from pools of picture boxes made once
''' at load and then shown, moved and hidden. Mouse handlers only move the ship and raise the
''' Dispara request; Timer2 turns that request into a launched shot, and Timer3 repeats it while a
''' button is held. Timer1 moves every shot and enemy, tests collisions, scores hits and lets
''' enemies fire through CreaBola. Every loss goes through GameOver, and NewGame resets the shared
''' state and restarts both timers.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Left edge of the ship; the mouse handlers update it and Timer2 launches new shots from it.
    ''' </summary>
    Dim NaveX As Integer
    ''' <summary>
    ''' Enemy grid; only indices 0 to 39 are filled, ten per row in four rows.
    ''' </summary>
    Dim A(49) As PictureBox
    ''' <summary>
    ''' Player shot pool; slots 1 to 20 are used, and a hidden slot counts as free.
    ''' </summary>
    Dim D(20) As PictureBox
    ''' <summary>
    ''' Enemy shot pool in slots 1 to 30; each slot's downward and sideways step per tick is kept at
    ''' the same index in Incremento and DDD.
    ''' </summary>
    Dim D2(30) As PictureBox
    Dim Incremento(30) As Integer
    Dim DDD(30) As Single

    ''' <summary>
    ''' EX and EY offset the whole enemy formation; IX is its sideways step per tick and IY the drop
    ''' at each edge bounce.
    ''' </summary>
    Dim EX, EY, IX, IY As Integer
    ''' <summary>
    ''' Fire request raised by mouse input and Timer3, and cleared by Timer2 when it acts on it.
    ''' </summary>
    Dim Dispara As Boolean
    Dim P As Integer
    ''' <summary>
    ''' Recomputed on each Timer1 tick; False at the start of a tick means every enemy was shot,
    ''' which starts a new wave.
    ''' </summary>
    Dim AlgunaViva As Boolean
    Dim TeclaAbajo As Boolean
    Private WithEvents TP As New TablaPuntos

#Region "   Form1_Load"
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Fila As Integer
        Dim txt As String

        IX = 2 : IY = 10
        Dim I As Integer
        txt = txt + "Z"
        For I = 0 To 39
            ' Fila grows by 10 at each new row, so I - Fila is the column; for I = 23, Fila = 20,
            ' giving column 3 at x = 250 and row Int(2.3) = 2 at y = 190.
            If I Mod 10 = 0 And I <> 0 Then
                Fila = Fila + 10
            End If
            A(I) = New PictureBox
            A(I).SetBounds((I - Fila) * 70 + 40, 70 * Int(I / 10) + 50, 32, 32)
            A(I).SizeMode = PictureBoxSizeMode.StretchImage
            A(I).Image = Nave2.Image
            Me.Controls.Add(A(I))
        Next
        txt = txt + "X"
        'crear los Disparos


        For I = 1 To 20
            D(I) = New PictureBox
            D(I).Image = Disparo.Image
            D(I).Visible = False
            Me.Controls.Add(D(I))
        Next


        'Crear Segundos Disparos

        txt = txt + " "
        For I = 1 To 30
            D2(I) = New PictureBox
            D2(I).Image = Disparo2.Image
            D2(I).Visible = False
            D2(I).SizeMode = PictureBoxSizeMode.StretchImage
            Me.Controls.Add(D2(I))
            D2(I).BringToFront()
            D2(I).BackColor = Color.Transparent
        Next

        txt = txt + "JUE"

        Nave.BringToFront()
        AlgunaViva = True
        txt = txt + "G"
        SonidoF.FileName = app() + "sonidofondo.wav"
        SonidoF.Command = "Open"

        txt = txt + "O"

        SonidoD1.FileName = app() + "Disparo00.wav"
        SonidoD1.Command = "Open"
        txt = txt + "TE"
        SonidoD2.FileName = app() + "Disparo2.wav"
        SonidoD2.Command = "Open"
        txt = txt + "CA"
        SonidoDD2.FileName = app() + "D.wav"
        SonidoDD2.Command = "Open"
        txt = txt + "."

        ' Each sound is opened once here; afterwards the code sends Prev and then play every time
        ' it wants a sound again.
        SonidoF.Command = "Prev"
        SonidoF.Command = "play"
        txt = txt + "EXAMPLE"
        Timer1.Enabled = True
        Label3.Text = txt

    End Sub
#End Region
#Region "   Form1_MouseMove"
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        ' A visible Label2 marks a finished game, so the ship stays put until NewGame hides it.
        If Label2.Visible Then Exit Sub
        ' Subtracting 16 centres the 32-pixel ship on the pointer; the Disparo marker sits 15
        ' pixels above it and 12 to the right.
        NaveX = e.X - 16
        Nave.SetBounds(NaveX, Me.Height - 125, 32, 32)
        Disparo.SetBounds(NaveX + 12, Me.Height - 140, 16, 16)
    End Sub
#End Region
#Region " Timer1_Tick"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim I, Fila As Integer
        Dim XX, YY As Integer
        For I = 1 To 20

            If D(I).Visible Then
                ' Shots rise 10 pixels per tick and are freed once they pass above the form's top.
                If D(I).Top < 0 Then
                    D(I).Visible = False
                Else
                    XX = D(I).Left
                    YY = D(I).Top
                    D(I).SetBounds(XX, YY - 10, 8, 16)
                    Dim C As Integer
                    For C = 0 To 39
                        If A(C).Visible Then
                            ' The hit test uses the shot's position from before this tick's move,
                            ' strictly inside a 32 by 32 box from the enemy's top-left corner.
                            If XX < A(C).Left + 32 And XX > A(C).Left And YY < A(C).Top + 32 And YY > A(C).Top Then
                                SonidoDD2.Command = "Prev"
                                SonidoDD2.Command = "play"
                                A(C).Visible = False
                                D(I).Visible = False
                                P = P + 10
                                ' Each hit is worth 10; the 000 format pads, so 50 shows as 050.
                                Puntos.Text = Format(P, "000")
                            End If
                        End If
                    Next
                End If

            End If
        Next

        '2º disparos

        For I = 1 To 30

            If D2(I).Visible Then
                If D2(I).Top > Me.Height Then
                    D2(I).Visible = False
                Else

                    ' DDD is a Single but XX is an Integer, so the sideways step is rounded on
                    ' every tick.
                    XX = D2(I).Left + DDD(I)
                    YY = D2(I).Top + Incremento(I)
                    D2(I).SetBounds(XX, YY, 16, 16)


                    ' A hit means XX lies between Nave.Left - 14 and Nave.Left + 32 and YY between
                    ' Nave.Top - 16 and Nave.Top + 16, all exclusive; Exit Sub skips the rest of
                    ' the tick.
                    If XX - 32 < Nave.Left And XX + 14 > Nave.Left And YY < Nave.Top + 16 And YY + 16 > Nave.Top Then
                        GameOver()
                        Exit Sub

                    End If

                End If
            End If

        Next
        If Not AlgunaViva Then
            For I = 0 To 39
                A(I).Visible = True
            Next
            ' Each new wave speeds up; since IX is an Integer, 2 becomes 3, then 4, 5 and 6, after
            ' which a magnitude above 5 sets it back to 5.
            If Math.Abs(IX) > 5 Then IX = 5 Else IX = IX * 1.27
            Debug.Write(Str(IX) & Chr(13))
            EX = 0 : EY = 0
        End If
        ' The direction flips before the move, so EX can pass a limit by one step and then come
        ' back; each bounce drops the formation by IY.
        If EX > Me.Width - 680 Or EX < 0 Then
            IX = IX * -1
            EY = EY + IY
        End If
        EX = EX + IX
        Fila = 0
        AlgunaViva = False
        For I = 0 To 39
            If I Mod 10 = 0 And I <> 0 Then Fila = Fila + 10
            If A(I).Visible Then
                ' This uses the enemy's position from the previous tick, before it is moved below.
                If A(I).Top + 80 > Me.Height Then
                    GameOver()
                    Exit Sub
                End If
                ' Column and row come from Fila as at load, but with 60 and 45 pixel spacing; for
                ' I = 23 that is x = 220 + EX and y = 120 + EY.
                A(I).SetBounds((I - Fila) * 60 + EX + 40, 45 * Int(I / 10) + 30 + EY, 40, 32)
                If A(I).Left - 25 < Nave.Left And A(I).Left + 25 > Nave.Left And A(I).Top < Nave.Top + 32 And A(I).Top + 32 > Nave.Top Then
                    GameOver()
                    Exit Sub
                End If
                ' Each visible enemy fires with a chance of about (1 + P/100) in 10000 per tick,
                ' so 1 in 10000 at 0 points and 11 in 10000 at 1000 points.
                If Rnd(1) * 10000 > 9999 - P / 100 Then CreaBola(A(I).Left, A(I).Top)
                AlgunaViva = True
            End If
        Next
    End Sub
#End Region
#Region "   Form1_MouseDown"
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' TeclaAbajo stays True until MouseUp, and while it holds, Timer3 keeps raising Dispara,
        ' which gives repeated fire.
        TeclaAbajo = True
        If e.Button = MouseButtons.Right Then
            ' The right button makes enemy 5 fire from its position, whether or not it is still
            ' visible.
            CreaBola(A(5).Left, A(5).Top)
        Else
            Dispara = True
        End If
    End Sub
#End Region
#Region "   Nave_MouseDown"
    Private Sub Nave_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Nave.MouseDown
        TeclaAbajo = True
        Dispara = True

    End Sub
#End Region
#Region "   Timer2_Tick"
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim I As Integer
        ' The fire sound plays even when all 20 shot slots are busy and nothing is launched.
        If Dispara Then
            SonidoD1.Command = "Prev"
            SonidoD1.Command = "Play"
            Dispara = False

            For I = 1 To 20
                If D(I).Visible = False Then
                    D(I).SetBounds(NaveX + 12, Me.Height - 140, 8, 16)
                    D(I).Visible = True
                    D(I).BringToFront()
                    Exit For

                End If
            Next
            ' The Disparo marker is hidden on ticks that fire and shown on the others.
            Disparo.Visible = False
        Else
            Disparo.Visible = True
        End If

    End Sub
#End Region
#Region "CreaBola"
    Private Sub CreaBola(ByVal XX As Integer, ByVal YY As Integer)
        Dim I As Integer
        For I = 1 To 30

            ' The first free slot is used; with all 30 busy the call does nothing, not even the
            ' sound.
            If D2(I).Visible = False Then
                SonidoD2.Command = "Prev"
                SonidoD2.Command = "play"
                D2(I).SetBounds(XX + 16, YY + 20, 16, 16)
                D2(I).Visible = True
                ' The vertical step is 5, 6 or 7 pixels; the sideways step aims at the ship's
                ' current place, so with Nave.Left 400 and XX 160 the shot drifts 3 pixels per
                ' tick.
                Incremento(I) = Int(Rnd(1) * 3) + 5
                DDD(I) = (Nave.Left - XX) / 80
                Exit Sub
            End If

        Next


    End Sub
#End Region
#Region "   GameOver"
    Private Sub GameOver()
        ' Timer3 keeps running, but with Timer2 stopped its fire requests launch nothing.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Label2.Visible = True
        TP.CargaPuntos(P)
    End Sub
#End Region
#Region "   Nuevo Juego"
    Private Sub NewGame()


        Dim I As Integer
        For I = 1 To 20
            D(I).Visible = False
        Next
        For I = 1 To 30
            D2(I).Visible = False
        Next
        For I = 0 To 39
            ' Enemies are parked small at 10,10; the next Timer1 tick places them in the grid
            ' starting from EX = 100.
            A(I).SetBounds(10, 10, 10, 10)
            A(I).Visible = True
        Next

        Dispara = False
        AlgunaViva = True
        IX = 2 : IY = 10
        EX = 100
        EY = 0
        P = 0
        Puntos.Text = Format(P, "000")
        Label2.Visible = False
        Timer2.Enabled = True
        Timer1.Enabled = True

    End Sub
#End Region
#Region "   NueVo Juego"
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        NewGame()

    End Sub
#End Region
#Region "   Nave_MouseMove"
    Private Sub Nave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Nave.MouseMove
        If Label2.Visible Then Exit Sub
        ' Here e.X is relative to the ship, so the ship shifts by the pointer's offset from its
        ' centre rather than jumping to an absolute position.
        NaveX = NaveX + e.X - 16
        Nave.SetBounds(NaveX, Me.Height - 125, 32, 32)

        Disparo.SetBounds(NaveX + 12, Me.Height - 140, 16, 16)
    End Sub
#End Region
#Region "   Disparo_MouseMove"
    Private Sub Disparo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Disparo.MouseMove
        If Label2.Visible Then Exit Sub
        ' This is the same relative move as over the ship, measured from 4 pixels into the marker.
        NaveX = NaveX + e.X - 4
        Nave.SetBounds(NaveX, Me.Height - 125, 32, 32)

        Disparo.SetBounds(NaveX + 12, Me.Height - 140, 16, 16)
    End Sub
#End Region
#Region "   Disparo_Mousedown"
    Private Sub Disparo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Disparo.MouseDown
        Dispara = True
    End Sub
#End Region
#Region "   Action del Menu de M.P."
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        ' Called with 0 from the menu, while GameOver passes the final score.
        TP.CargaPuntos(0)
        TP.Show()

    End Sub
#End Region

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        TeclaAbajo = False
    End Sub

    Private Sub Nave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nave.Click

    End Sub

    Private Sub Nave_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Nave.MouseUp
        TeclaAbajo = False
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Runs at Timer3's interval, so a held button fires at that rate, limited by Timer2 and
        ' the 20 shot slots.
        If TeclaAbajo Then Dispara = True
    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Keeps Label3 a fixed distance from the form's right and bottom edges.
        Label3.Left = Me.Width - 150
        Label3.Top = Me.Height - 75
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Shell starts the command and returns without waiting for it.
        Shell("explorer http://www.zxjuegoteca.example")
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' A new window is made on each click, and Show leaves the game form usable.
        Dim Acerca As New AcercaDe
        Acerca.Show()
    End Sub
End Class
