' Keeps a ten-entry high-score table in Takud.jtg, in the application folder, and shows it in the
' Lista list box. CargaPuntos reads the stored lines, asks for a name when the given score beats a
' stored one or no file exists, sorts, rewrites the file and refills the list. Closing the form
' only hides it, so the instance and its arrays carry over between calls.
Partial Public Class TablaPuntos

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private NuevoRecod As Boolean
    ''' <summary>
    ''' Slots 1 to 10 hold the table, slot 11 takes the new entry before sorting, and slot 0 is
    ''' unused.
    ''' </summary>
    Private N(11) As String
    Private P(11) As Integer


    Friend Sub CargaPuntos(ByVal Puntos As Integer)
        Dim lneActual As Integer
        Dim linea As String
        Dim strNombre As String
        Dim Aux1 As String
        Dim Aux2 As Integer
        Dim Cont1 As Integer
        Dim Cont2 As Integer


        If Dir(app() & "Takud.jtg") <> "" Then
            FileOpen(1, app() & "Takud.jtg", OpenMode.Input, OpenAccess.Read)
            Do
                ' Lee la linea actual
                linea = LineInput(1)
                ' Incrementando en 1 el contador de líneas
                lneActual += 1
                ' Each line is a five-digit zero-padded score followed by the name, so "01250XYZ"
                ' gives P = 1250 and N = "XYZ".
                N(lneActual) = LTrim(Mid(linea, 6))
                P(lneActual) = Val(Mid(linea, 1, 5))

                If Puntos > P(lneActual) Then
                    Me.NuevoRecod = True
                End If

            Loop Until EOF(1)
            FileClose(1)
        End If

        If Me.NuevoRecod Or Dir(app() & "Takud.jtg") = "" Then
            ' Cleared here because the form instance is reused, so the flag would otherwise carry
            ' into the next call.
            Me.NuevoRecod = False

            strNombre = InputBox("!A obtenido un nuevo recod! Introduzca su nombre:")
            Me.N(11) = strNombre
            Me.P(11) = Puntos

            ' Ten bubble-sort passes over slots 1 to 11 move higher scores toward slot 1. The
            ' lowest of the eleven ends in slot 11 and is dropped, since only slots 1 to 10 are
            ' written.
            For Cont1 = 1 To 10
                For Cont2 = 1 To 10
                    If Me.P(Cont2 + 1) > Me.P(Cont2) Then
                        Aux2 = Me.P(Cont2)
                        Aux1 = Me.N(Cont2)
                        Me.P(Cont2) = Me.P(Cont2 + 1)
                        Me.N(Cont2) = Me.N(Cont2 + 1)
                        Me.P(Cont2 + 1) = Aux2
                        Me.N(Cont2 + 1) = Aux1
                    End If
                Next Cont2
            Next Cont1

            FileOpen(1, app() & "Takud.jtg", OpenMode.Output, OpenAccess.Write)

            For Cont1 = 1 To 10
                ' Print adds no line ending of its own, so vbCr ends each record.
                Print(1, (Format(Me.P(Cont1), "00000") & Me.N(Cont1)) & vbCr)
            Next Cont1

            FileClose(1)
            Me.Show()

        End If

        Lista.Items.Clear()
        For Cont1 = 1 To 10
            linea = Format(Me.P(Cont1), "00000") & " -> " & N(Cont1)
            Lista.Items.Add(linea)
        Next Cont1
    End Sub

    Private Sub TablaPuntos_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

End Class
