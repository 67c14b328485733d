''' <summary>The records table (TablaPuntos) and its file, Takud.jtg, beside the program.</summary>
Public Class RecordsTests

    ''' <summary>
    ''' Entries are separated by carriage returns, as Abre writes them; dropping empty entries
    ''' discounts the trailing one.
    ''' </summary>
    Function Guardado() As String()
        Return File.ReadAllText(Records).Split({vbCr}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Sub Record_AsksNameKeepsTopTenBesideProgramAndShowsTable()
        Using f = Abre()
            Pon(f, "P", 120)
            Assert.True(Pregunta("Ana", Sub() Termina(f)))
            ' The file holds ten entries, each a five-digit score followed by the name; a first
            ' record is padded with nine 00000 entries, and the list shows it as score, arrow,
            ' name.
            Assert.Equal({"00120Ana"}.Concat(Enumerable.Repeat("00000", 9)), Guardado())
            Dim TP As TablaPuntos = Campo(f, "_TP")
            Assert.True(TP.Visible)
            Assert.Equal("00120 -> Ana", TP.Lista.Items(0))
            Assert.Equal(10, TP.Lista.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub LowerRecordTakesItsPlace_ScoreThatBeatsNoneAsksNothing()
        Using f = Abre(Tabla())
            Pon(f, "P", 550)
            Assert.True(Pregunta("Bea", Sub() Termina(f)))
            ' 550 falls between Rec5's 600 and Rec6's 500, so it takes sixth place and Rec10 drops
            ' off.
            Dim esperado = Tabla().Take(5).Concat({"00550Bea"}).Concat(Tabla().Skip(5).Take(4))
            Assert.Equal(esperado, Guardado())
        End Using
        Using f = Abre(Tabla())
            Dim antes = File.ReadAllText(Records)
            Pon(f, "P", 100)
            ' 100 only ties the lowest entry, so no name is asked and the file stays as it was.
            Assert.False(Pregunta("Nadie", Sub() Termina(f)))
            Assert.Equal(antes, File.ReadAllText(Records))
        End Using
    End Sub

    <Fact>
    Sub RecordsMenu_ShowsTable_AsksAnyScoreWhenNoFile_SalirAndClosingHide()
        Using f = Abre()
            Dim TP As TablaPuntos = Campo(f, "_TP")
            ' With no file, the records menu asks for a name even for a score of 0; once the file
            ' exists, 0 ties its 00000 entries and nothing is asked.
            Assert.True(Pregunta("Cero", Sub() f.MenuItem3.PerformClick()))
            Assert.Equal(10, Guardado().Length)
            Assert.True(TP.Visible)
            TP.Button1.PerformClick()
            Assert.False(TP.Visible)
            Assert.False(Pregunta("Nadie", Sub() f.MenuItem3.PerformClick()))
            Assert.True(TP.Visible)
            Assert.Equal("00000 -> ", TP.Lista.Items(0))
            TP.Close()
            Assert.False(TP.Visible)
            f.MenuItem3.PerformClick()
            Assert.True(TP.Visible)
        End Using
    End Sub
End Class
