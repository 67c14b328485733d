<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: Form1 as the program opens it, its private state, events raised the way the
''' controls raise them, the name prompt answered, and a recorder on PATH in place of explorer.
''' </summary>
Module Juego
    Const Oculto As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ReadOnly Property Records As String
        Get
            Return Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Takud.jtg")
        End Get
    End Property

    ''' <summary>Opens Form1 as the program does, with a records file of these lines (none: no file).</summary>
    Function Abre(ParamArray lineas() As String) As Form1
        If lineas.Length = 0 Then File.Delete(Records) Else File.WriteAllText(Records, String.Join(vbCr, lineas) & vbCr)
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Ten stored scores, 1000 down to 100, that a score of 0 beats none of.</summary>
    Function Tabla() As String()
        Return Enumerable.Range(1, 10).Select(Function(i) Format((11 - i) * 100, "00000") & "Rec" & i).ToArray()
    End Function

    Function Campo(o As Object, nombre As String) As Object
        Return o.GetType().GetField(nombre, Oculto).GetValue(o)
    End Function

    Sub Pon(o As Object, nombre As String, valor As Object)
        o.GetType().GetField(nombre, Oculto).SetValue(o, valor)
    End Sub

    ''' <summary>Ends the game as Timer1_Tick does, through Form1's own GameOver.</summary>
    Sub Termina(f As Form1)
        f.GetType().GetMethod("GameOver", Oculto).Invoke(f, Nothing)
    End Sub

    ''' <summary>Raises an event through the control's own protected On... method, so its Handles clauses run.</summary>
    Sub Lanza(o As Object, metodo As String, Optional e As EventArgs = Nothing)
        o.GetType().GetMethod(metodo, Oculto).Invoke(o, New Object() {If(e, EventArgs.Empty)})
    End Sub

    Function Raton(x As Integer, y As Integer, Optional boton As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(boton, 1, x, y, 0)
    End Function

    ''' <summary>Runs accion and answers a name prompt (InputBox) with nombre if one opens; tells whether one did.</summary>
    Function Pregunta(nombre As String, accion As Action) As Boolean
        Dim pregunto = False
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       Dim caja = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                                       If caja IsNot Nothing Then
                                           pregunto = True
                                           caja.Text = nombre
                                           f.AcceptButton.PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            accion()
        End Using
        Return pregunto
    End Function

    ''' <summary>Runs accion with a recorder named explorer first on PATH; returns the address it was handed.</summary>
    Function Abierto(accion As Action) As String
        Dim carpeta = Path.Combine(Path.GetTempPath(), "explorer-recorder")
        Dim registro = Path.Combine(carpeta, "abierto")
        Directory.CreateDirectory(carpeta)
        File.Delete(registro)
        For Each nombre In {"explorer", "Explorer"}
            File.WriteAllText(Path.Combine(carpeta, nombre), "#!/bin/sh" & vbLf & "echo ""$*"" > """ & registro & """.tmp && mv """ & registro & ".tmp"" """ & registro & """" & vbLf)
            Process.Start("chmod", "+x """ & Path.Combine(carpeta, nombre) & """").WaitForExit()
        Next
        Dim antes = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & antes)
        Try
            accion()
        Finally
            Environment.SetEnvironmentVariable("PATH", antes)
        End Try
        For i = 1 To 100
            If File.Exists(registro) Then Return File.ReadAllText(registro).Trim()
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function
End Module
