''' <summary>
''' Tests open a real Form1, type into its input boxes by control name, click its buttons, and check
''' the text of its result boxes and total label. Iniciar and Finalizar only fill inputs and call
''' Clic, which closes any message box the click opens and returns that box's title. Each test
''' disposes its form through Using. In these expectations, 20 slots fill the form: a 20-slot
''' process leaves no room for a 1-slot one.
''' </summary>
Public Class Form1Tests
    ' Shows a real Form1 and drives its controls by name, as a user does.
    Private Function Abrir() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    Private Function Ctl(f As Form1, nombre As String) As Control
        ' Searches nested containers too; indexing the first match throws if no control has that
        ' name.
        Return f.Controls.Find(nombre, True)(0)
    End Function

    ' Clicks Iniciar proceso; returns the titles of the message boxes that the click opened,
    ' each closed by a timer so the modal box does not block the test.
    Private Function Iniciar(f As Form1, proceso As String, cantidad As Integer) As List(Of String)
        Ctl(f, "InpAgrProceso").Text = proceso
        CType(Ctl(f, "InpAgrCantidad"), NumericUpDown).Value = cantidad
        Return Clic(f, "BtnAgrIniciar")
    End Function

    Private Function Finalizar(f As Form1, proceso As String) As List(Of String)
        Ctl(f, "InpFinProceso").Text = proceso
        Return Clic(f, "BtnFinFinalizar")
    End Function

    Private Function Clic(f As Form1, boton As String) As List(Of String)
        Dim vistos As New List(Of String)
        ' A forms timer ticks on the UI thread, so it still fires while a modal box runs its
        ' message loop. Using stops it once the click returns.
        Using cerrar As New Timer With {.Interval = 200}
            AddHandler cerrar.Tick, Sub()
                                        ' The list is copied before any form closes, because
                                        ' closing changes Application.OpenForms. The tested form
                                        ' is skipped.
                                        For Each abierta In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                            vistos.Add(abierta.Text)
                                            abierta.Close()
                                        Next
                                    End Sub
            cerrar.Start()
            ' PerformClick returns only after the handler finishes, so any modal box is already
            ' closed and recorded when vistos is returned.
            CType(Ctl(f, boton), Button).PerformClick()
        End Using
        Return vistos
    End Function

    Private Function Caja(f As Form1, nombre As String) As String
        Return Ctl(f, nombre).Text
    End Function

    <Fact>
    Sub IniciarProceso_QueCabe_TomaSusEspacios()
        Using f = Abrir()
            Assert.Empty(Iniciar(f, "A", 3))
            ' A second start of a running name adds no slots, so TxbTotal still shows three A
            ' lines.
            Assert.Empty(Iniciar(f, "A", 2))
            ' Zero slots and an empty name are both rejected silently, since no box opens and
            ' nothing is listed.
            Assert.Empty(Iniciar(f, "B", 0))
            Assert.Empty(Iniciar(f, "", 1))

            Assert.Equal("A" & vbLf & "A" & vbLf & "A" & vbLf, Caja(f, "TxbTotal"))
            Assert.Equal("A" & vbLf, Caja(f, "TxbIniciados"))
            Assert.Equal("Total: 3", Caja(f, "LblTotal"))
        End Using
    End Sub

    <Fact>
    Sub IniciarProceso_QueNoCabe_QuedaEnEspera()
        Using f = Abrir()
            Assert.Empty(Iniciar(f, "A", 20))
            ' xUnit compares the array and the list item by item.
            Assert.Equal({"Falta de espacio"}, Iniciar(f, "B", 1))

            Assert.Equal("A" & vbLf, Caja(f, "TxbIniciados"))
            Assert.Equal("B-1" & vbLf, Caja(f, "TxbEspera"))
            Assert.Equal("Total: 20", Caja(f, "LblTotal"))
        End Using
    End Sub

    <Fact>
    Sub IniciarProceso_QueYaEspera_NoSeIniciaDosVeces()
        Using f = Abrir()
            Iniciar(f, "A", 10)
            Iniciar(f, "B", 10)
            Iniciar(f, "C", 15)
            Finalizar(f, "A")

            ' C is already waiting, so it is not started or queued again, though 10 slots are
            ' free.
            Assert.Empty(Iniciar(f, "C", 5))

            Assert.Equal("B" & vbLf, Caja(f, "TxbIniciados"))
            Assert.Equal("C-15" & vbLf, Caja(f, "TxbEspera"))
            Assert.Equal("Total: 10", Caja(f, "LblTotal"))
        End Using
    End Sub

    <Fact>
    Sub FinalizarProceso_LiberaEspaciosEIniciaLosQueEsperan()
        Using f = Abrir()
            Iniciar(f, "A", 10)
            Iniciar(f, "B", 10)
            Iniciar(f, "C", 5)
            Iniciar(f, "D", 8)
            Iniciar(f, "E", 2)

            Assert.Empty(Finalizar(f, "A"))

            ' The newest entry starts first; C-5 no longer fits once E and D hold their slots.
            Assert.Equal("B" & vbLf & "E" & vbLf & "D" & vbLf, Caja(f, "TxbIniciados"))
            Assert.Equal("C-5" & vbLf, Caja(f, "TxbEspera"))
            Assert.Equal("A" & vbLf, Caja(f, "TxbFinalizados"))
            Assert.DoesNotContain("A", Caja(f, "TxbTotal"))
            Assert.Equal("Total: 20", Caja(f, "LblTotal"))
        End Using
    End Sub

    <Fact>
    Sub FinalizarProceso_QueNoSeEjecuta_NoCambiaNada()
        Using f = Abrir()
            Iniciar(f, "A", 15)
            Iniciar(f, "B", 10)

            ' B is only waiting, so finishing it moves nothing and frees no slots.
            Finalizar(f, "B")

            Assert.Equal("B-10" & vbLf, Caja(f, "TxbEspera"))
            Assert.Equal("", Caja(f, "TxbFinalizados"))
            Assert.Equal("Total: 15", Caja(f, "LblTotal"))
        End Using
    End Sub
End Class
