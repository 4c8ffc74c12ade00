''' <summary>
''' Tracks named processes against a capacity of 20 slots and shows their state on the form. Total
''' holds one entry per occupied slot, Ejecutando lists running names, Esperando holds queued
''' requests and Terminado lists finished names. The start handler either fills slots or queues the
''' request and shows a warning through Falta. The finish handler frees a process's slots and
''' promotes queued requests that now fit. Both handlers end by calling Estado, which rebuilds every
''' text box from the four lists.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds one copy of a name per requested slot, so Count is the number of occupied slots out of
    ''' 20.
    ''' </summary>
    Public Total As New List(Of String)
    Public Ejecutando As New List(Of String)
    ''' <summary>
    ''' Entries are stored as "name-count" strings so the requested count is kept until slots free
    ''' up.
    ''' </summary>
    Public Esperando As New List(Of String)
    Public Terminado As New List(Of String)

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Public Sub BtnAgrIniciar_Click(sender As Object, e As EventArgs) Handles BtnAgrIniciar.Click
        Dim ProcInput As String = InpAgrProceso.Text
        Dim CantInput As Integer = Convert.ToInt32(InpAgrCantidad.Value)

        'Prevenir duplicados
        If Total.Contains(ProcInput) Or Esperando.Exists(Function(x) x.Split("-")(0) = ProcInput) Then
            Exit Sub
        End If

        'Proceso sin nombre o sin cantidad
        If ProcInput = "" Or CantInput < 1 Then
            Exit Sub
        End If

        'Próxima cantidad de procesos dentro del limite
        If Total.Count + CantInput < 21 Then
            For i = 1 To CantInput
                Total.Add(ProcInput)
            Next
            Ejecutando.Add(ProcInput)
            ' A name started again after finishing leaves the finished list.
            If Terminado.Contains(ProcInput) Then
                Terminado.Remove(ProcInput)
            End If

            Estado()
            Exit Sub
        ElseIf Total.Count + CantInput > 20 Then
            Esperando.Add(String.Format("{0}-{1}", ProcInput, CantInput))

            Falta(ProcInput)

            Estado()
        End If
    End Sub
    Public Sub BtnFinFinalizar_Click(sender As Object, e As EventArgs) Handles BtnFinFinalizar.Click
        Dim ProcInput As String = InpFinProceso.Text

        'Proceso no en ejecución
        If Not Ejecutando.Contains(ProcInput) Then
            Exit Sub
        End If

        'Eliminar total
        For i = 1 To Total.Count
            If Total.Contains(ProcInput) Then
                Total.Remove(ProcInput)
            End If
        Next

        'Agregar en terminado y remover de ejecutando
        Ejecutando.Remove(ProcInput)
        Terminado.Add(ProcInput)

        'Si el total está dentro del limite y hay procesos en espera, ejecutar en orden
        If Total.Count <= 20 And Esperando.Count > 0 Then
            ' Walks from the last index down, so removing an entry does not shift entries not yet
            ' visited. The newest queued entries get slots first, and each promotion leaves less
            ' room for older entries.
            For i = Esperando.Count - 1 To 0 Step -1
                Dim nVal As String = Esperando(i)
                Dim nSplit() As String = nVal.Split("-")
                Dim nCant As Integer
                ' If the count text does not parse, nCant stays 0 and the entry is promoted
                ' without taking any slots.
                Integer.TryParse(nSplit(1), nCant)

                If Not nCant + Total.Count > 20 Then
                    Esperando.Remove(nVal)
                    Ejecutando.Add(nSplit(0))
                    If Terminado.Contains(nSplit(0)) Then
                        Terminado.Remove(nSplit(0))
                    End If

                    For j = 1 To nCant
                        Total.Add(nSplit(0))
                    Next
                End If
            Next
        End If

        Estado()
    End Sub

    ''' <summary>
    ''' Clears and refills each box so that it matches its list exactly.
    ''' </summary>
    Public Sub Estado()
        TxbIniciados.Text = ""

        For Each ele In Ejecutando
            TxbIniciados.AppendText(ele + Environment.NewLine)
        Next

        TxbEspera.Text = ""

        For Each ele In Esperando
            TxbEspera.AppendText(ele + Environment.NewLine)
        Next

        TxbFinalizados.Text = ""

        For Each ele In Terminado
            TxbFinalizados.AppendText(ele + Environment.NewLine)
        Next

        TxbTotal.Text = ""

        For Each ele In Total
            TxbTotal.AppendText(ele + Environment.NewLine)
        Next

        LblTotal.Text = String.Format("Total: {0}", Total.Count)
    End Sub

    ''' <summary>
    ''' Shows a modal box that blocks until OK is pressed.
    ''' </summary>
    Public Sub Falta(InpN)
        Dim InMsg As String = String.Format("No hay espacio suficiente (20 procesos) para correr otro proceso. {0} se pondrá en espera.", InpN)
        Dim InBtn As MsgBoxStyle = MsgBoxStyle.OkOnly
        Dim InTitle As String = "Falta de espacio"
        MsgBox(InMsg, InBtn, InTitle)
    End Sub
End Class
