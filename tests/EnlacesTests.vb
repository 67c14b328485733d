''' <summary>The about window's links and the brand label.</summary>
Public Class EnlacesTests

    ''' <summary>
    ''' MenuItem4 opens the AcercaDe window; each link is then clicked through its protected
    ''' OnLinkClicked so the Handles clause runs, and Abierto returns the address its recorder
    ''' received from the Shell call.
    ''' </summary>
    <Fact>
    Sub About_OpensFromMenuAndItsLinksOpenTheirPages()
        Using f = Abre()
            f.MenuItem4.PerformClick()
            Using acerca = Application.OpenForms.OfType(Of AcercaDe)().Single()
                Assert.True(acerca.Visible)
                Assert.Equal("http://www.pribetra.net/freeware/matamarcianos.aspx",
                             Abierto(Sub() Lanza(acerca.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(acerca.LinkLabel1.Links(0)))))
                Assert.Equal("http://www.pribetra.net",
                             Abierto(Sub() Lanza(acerca.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(acerca.LinkLabel2.Links(0)))))
            End Using
        End Using
    End Sub

    <Fact>
    Sub Brand_ClickOpensItsPage_ResizeKeepsItBottomRight()
        Using f = Abre()
            Assert.Equal("http://www.zxjuegoteca.example", Abierto(Sub() Lanza(f.Label3, "OnClick")))
            f.Size = New Size(900, 700)
            ' Label3 is expected 150 px left of and 75 px above the form's bottom-right corner, so
            ' at 900 by 700 it lands at (750, 625).
            Assert.Equal(New Point(f.Width - 150, f.Height - 75), f.Label3.Location)
        End Using
    End Sub
End Class
