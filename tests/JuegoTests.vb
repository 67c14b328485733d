''' <summary>The game: start, move, fire and score, the fleet, game over and a new game.</summary>
Public Class JuegoTests

    <Fact>
    Sub Start_OpensFleetShipScoreMenusBrandAndSounds()
        Using f = Abre()
            ' A holds 41 slots; the fleet fills 0 to 39 as 4 rows of 10, each row with its own top
            ' and each column with its own left, and slot 40 stays Nothing.
            Dim A As PictureBox() = Campo(f, "A")
            Dim flota = A.Take(40).ToList()
            Assert.All(flota, Sub(x) Assert.True(x.Visible AndAlso f.Controls.Contains(x)))
            Assert.Equal(4, flota.Select(Function(x) x.Top).Distinct().Count())
            Assert.Equal(10, flota.Select(Function(x) x.Left).Distinct().Count())
            Assert.Null(A(40))
            Assert.True(f.Nave.Visible)
            Assert.Equal("000", f.Puntos.Text)
            Assert.False(f.Label2.Visible)
            Assert.Same(f.MainMenu1, f.Menu)
            Assert.Equal({f.MenuItem1, f.MenuItem4}, f.Menu.MenuItems.Cast(Of MenuItem)())
            Assert.Equal({f.MenuItem2, f.MenuItem3}, f.MenuItem1.MenuItems.Cast(Of MenuItem)())
            Assert.True(f.Label3.Visible)
            Assert.NotEqual("", f.Label3.Text)
            ' Only the background sound is playing at start; the three effect players hold the
            ' Open command instead.
            Assert.Equal("play", f.SonidoF.Command)
            Assert.EndsWith("/sonidofondo.wav", f.SonidoF.FileName)
            Assert.All({f.SonidoD1, f.SonidoD2, f.SonidoDD2}, Sub(s) Assert.Equal("Open", s.Command))
            Assert.True(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub Move_PutsShipUnderPointer()
        Using f = Abre()
            Lanza(f, "OnMouseMove", Raton(300, 200))
            ' The ship is centred on the pointer, so 300 minus 16 gives 284, and the fire marker
            ' sits 12 px right of it at 296, 15 px higher.
            Assert.Equal(New Point(284, f.Height - 125), f.Nave.Location)
            Assert.Equal(New Point(296, f.Height - 140), f.Disparo.Location)
        End Using
    End Sub

    <Fact>
    Sub Move_OverShipOrMarkerCentresShip_AndGameOverFreezesIt()
        Using f = Abre()
            Lanza(f, "OnMouseMove", Raton(300, 200))
            ' The pointer 4 px right of the ship's centre, then 4 px right of the marker's centre.
            Lanza(f.Nave, "OnMouseMove", Raton(20, 5))
            ' Ship-local x 20 is screen x 304, so recentring moves the ship from 284 to 288.
            Assert.Equal(288, f.Nave.Left)
            ' The marker is now at 300, so marker-local x 12 is screen x 312; the ship recentres
            ' to 296 and the marker follows at 308.
            Lanza(f.Disparo, "OnMouseMove", Raton(12, 5))
            Assert.Equal(296, f.Nave.Left)
            Assert.Equal(308, f.Disparo.Left)
            ' Label2 showing marks game over; from here the ship must ignore all three move
            ' handlers.
            f.Label2.Visible = True
            Lanza(f, "OnMouseMove", Raton(500, 200))
            Lanza(f.Nave, "OnMouseMove", Raton(30, 5))
            Lanza(f.Disparo, "OnMouseMove", Raton(2, 5))
            Assert.Equal(296, f.Nave.Left)
        End Using
    End Sub

    <Fact>
    Sub Fire_ShotClimbsHitsAlienAndScores()
        Using f = Abre()
            Dim A As PictureBox() = Campo(f, "A")
            Dim D As PictureBox() = Campo(f, "D")
            Lanza(f, "OnMouseMove", Raton(300, 200))
            Lanza(f, "OnMouseDown", Raton(300, 200))
            Lanza(f.Timer2, "OnTick")
            ' The Timer2 tick launches D(1) from the marker's position (296, Height-140), one shot
            ' per tick, so D(2) is still hidden.
            Assert.True(D(1).Visible)
            Assert.Equal(New Point(296, f.Height - 140), D(1).Location)
            Assert.False(D(2).Visible)
            Lanza(f.Timer1, "OnTick")
            ' Each Timer1 tick lifts a player shot by 10 px, from Height-140 to Height-150.
            Assert.Equal(f.Height - 150, D(1).Top)
            ' A shot 10 px inside A(3) makes the next tick hide both and add 10 points, shown
            ' padded to three digits.
            D(1).Location = New Point(A(3).Left + 10, A(3).Top + 10)
            Lanza(f.Timer1, "OnTick")
            Assert.False(A(3).Visible)
            Assert.False(D(1).Visible)
            Assert.Equal(10, Campo(f, "P"))
            Assert.Equal("010", f.Puntos.Text)
        End Using
    End Sub

    <Fact>
    Sub Fire_HoldingKeepsFiring_ShipAndMarkerFire_MissAndTopHide()
        Using f = Abre()
            Dim A As PictureBox() = Campo(f, "A")
            Dim D As PictureBox() = Campo(f, "D")
            Lanza(f, "OnMouseDown", Raton(300, 200))
            ' A second Timer2 tick while the button is held fires nothing until Timer3 has ticked;
            ' only then does D(2) go out.
            Lanza(f.Timer2, "OnTick")
            Lanza(f.Timer2, "OnTick")
            Assert.False(D(2).Visible)
            Lanza(f.Timer3, "OnTick")
            Lanza(f.Timer2, "OnTick")
            Assert.True(D(2).Visible)
            ' After release, a Timer3 and Timer2 pair fires nothing, but pressing on the ship or
            ' on the marker fires just as pressing on the form does.
            Lanza(f, "OnMouseUp", Raton(300, 200))
            Lanza(f.Timer3, "OnTick")
            Lanza(f.Timer2, "OnTick")
            Assert.False(D(3).Visible)
            Lanza(f.Nave, "OnMouseDown", Raton(5, 5))
            Lanza(f.Timer2, "OnTick")
            Assert.True(D(3).Visible)
            Lanza(f.Disparo, "OnMouseDown", Raton(5, 5))
            Lanza(f.Timer2, "OnTick")
            Assert.True(D(4).Visible)
            ' A shot just beside an alien passes it; one past the top is hidden.
            D(1).Location = New Point(A(3).Left + 33, A(3).Top + 10)
            D(2).Location = New Point(10, -1)
            ' An offset of 33 px from A(3)'s left is outside the hit area, so neither disappears,
            ' while a top of -1 hides D(2) without scoring.
            Lanza(f.Timer1, "OnTick")
            Assert.True(A(3).Visible)
            Assert.True(D(1).Visible)
            Assert.False(D(2).Visible)
            Assert.Equal("000", f.Puntos.Text)
        End Using
    End Sub

    <Fact>
    Sub Fleet_SweepsTurnsAtEdgeAndFires()
        Using f = Abre()
            Dim A As PictureBox() = Campo(f, "A")
            Dim D2 As PictureBox() = Campo(f, "D2")
            Lanza(f, "OnMouseMove", Raton(700, 200))
            Lanza(f, "OnMouseDown", Raton(700, 200, MouseButtons.Right))
            ' The right button makes A(5) drop a bomb, D2(1), starting 16 px right of and 20 px
            ' below that alien's corner.
            Dim bola = D2(1).Location
            Assert.True(D2(1).Visible)
            Assert.Equal(New Point(A(5).Left + 16, A(5).Top + 20), bola)
            Lanza(f.Timer1, "OnTick")
            ' A(0) sits at (EX+40, EY+30); EX starts at 0 and steps by IX=2 to 42, and A(23), row
            ' 2 column 3, is 3*60 and 2*45 further on.
            Assert.Equal(New Point(42, 30), A(0).Location)
            Assert.Equal(New Point(42 + 3 * 60, 30 + 2 * 45), A(23).Location)
            Assert.InRange(D2(1).Top - bola.Y, 5, 7)
            Assert.True(D2(1).Left > bola.X)
            Lanza(f.Timer1, "OnTick")
            Assert.Equal(44, A(0).Left)
            ' With EX at Width-679, one more step of 2 crosses the right limit: IX turns to -2, EX
            ' steps back to Width-681 and EY grows by 10, so A(0) is at (Width-641, 40).
            Pon(f, "EX", f.Width - 679)
            Lanza(f.Timer1, "OnTick")
            Assert.Equal(-2, Campo(f, "IX"))
            Assert.Equal(New Point(f.Width - 679 - 2 + 40, 40), A(0).Location)
        End Using
    End Sub

    <Fact>
    Sub Fleet_TurnsAtLeftEdge_ClearedWaveReturnsFaster()
        Using f = Abre()
            Dim A As PictureBox() = Campo(f, "A")
            Pon(f, "EX", -1)
            Pon(f, "IX", -2)
            Lanza(f.Timer1, "OnTick")
            Assert.Equal(2, Campo(f, "IX"))
            Assert.Equal(10, Campo(f, "EY"))
            For Each nave In A.Take(40)
                nave.Visible = False
            Next
            ' With all 40 hidden, two ticks bring the wave back with EX and EY at 0 and the step
            ' raised to 3, so A(0) is at (43, 30).
            Lanza(f.Timer1, "OnTick")
            Lanza(f.Timer1, "OnTick")
            Assert.All(A.Take(40), Sub(x) Assert.True(x.Visible))
            Assert.Equal(3, Campo(f, "IX"))
            Assert.Equal(New Point(43, 30), A(0).Location)
            Pon(f, "IX", 6)
            Pon(f, "AlgunaViva", False)
            Lanza(f.Timer1, "OnTick")
            Assert.Equal(5, Campo(f, "IX"))
        End Using
    End Sub

    <Fact>
    Sub GameOver_EnemyShotOnShipStopsGameAndHandsScoreToRecords()
        Using f = Abre(Tabla())
            Dim D2 As PictureBox() = Campo(f, "D2")
            Lanza(f, "OnMouseMove", Raton(300, 200))
            ' A bomb 10 px inside the ship's left, at its top, hits it; no prompt opens because 0
            ' beats none of Tabla's scores.
            D2(1).Location = New Point(f.Nave.Left + 10, f.Nave.Top)
            D2(1).Visible = True
            Assert.False(Pregunta("Nadie", Sub() Lanza(f.Timer1, "OnTick")))
            Assert.True(f.Label2.Visible)
            Assert.False(f.Timer1.Enabled)
            Assert.False(f.Timer2.Enabled)
            Dim TP As TablaPuntos = Campo(f, "_TP")
            Assert.Equal("01000 -> Rec1", TP.Lista.Items(0))
        End Using
    End Sub

    <Fact>
    Sub GameOver_AlienOnShipOrAtBottom()
        Using f = Abre(Tabla())
            ' EX 100 plus the step of 2 puts A(0) at left 142, and EY puts its top on the ship's
            ' top; the pointer at 158 centres the ship at 142 too, so they overlap.
            Pon(f, "EX", 100)
            Pon(f, "EY", f.Nave.Top - 30)
            Lanza(f, "OnMouseMove", Raton(158, 200))
            Assert.False(Pregunta("Nadie", Sub() Lanza(f.Timer1, "OnTick")))
            Assert.True(f.Label2.Visible)
            Assert.False(f.Timer1.Enabled)
        End Using
        Using f = Abre(Tabla())
            Dim A As PictureBox() = Campo(f, "A")
            ' An alien top of Height-80 is still allowed; one pixel lower ends the game on the
            ' next tick.
            A(39).Top = f.Height - 80
            Lanza(f.Timer1, "OnTick")
            Assert.False(f.Label2.Visible)
            A(39).Top = f.Height - 79
            Assert.False(Pregunta("Nadie", Sub() Lanza(f.Timer1, "OnTick")))
            Assert.True(f.Label2.Visible)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub NewGame_ClearsShotsRestoresFleetSpeedAndScore()
        Using f = Abre(Tabla())
            Dim A As PictureBox() = Campo(f, "A")
            Dim D As PictureBox() = Campo(f, "D")
            Dim D2 As PictureBox() = Campo(f, "D2")
            ' Builds a game in progress: a player shot, a bomb, a hit worth 10 and a faster step
            ' of 4; 10 is below Tabla's lowest 100, so ending it asks nothing.
            Lanza(f, "OnMouseDown", Raton(300, 200))
            Lanza(f.Timer2, "OnTick")
            Lanza(f, "OnMouseDown", Raton(300, 200, MouseButtons.Right))
            D(1).Location = New Point(A(3).Left + 10, A(3).Top + 10)
            Pon(f, "IX", 4)
            Lanza(f.Timer1, "OnTick")
            Assert.Equal("010", f.Puntos.Text)
            Assert.False(Pregunta("Nadie", Sub() Termina(f)))
            f.MenuItem2.PerformClick()
            Assert.False(f.Label2.Visible)
            Assert.True(f.Timer1.Enabled)
            Assert.True(f.Timer2.Enabled)
            Assert.All(A.Take(40), Sub(x) Assert.True(x.Visible))
            Assert.All(D.Skip(1), Sub(x) Assert.False(x.Visible))
            Assert.All(D2.Skip(1), Sub(x) Assert.False(x.Visible))
            Assert.Equal(2, Campo(f, "IX"))
            Assert.Equal(0, Campo(f, "P"))
            Assert.Equal("000", f.Puntos.Text)
        End Using
    End Sub
End Class
