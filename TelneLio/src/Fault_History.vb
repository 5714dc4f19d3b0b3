''' <summary>
''' Reads eight fault records from a device's registers through ReadRegisters and shows them in a
''' DevExpress grid. Refresh runs when the form loads and when the refresh button is clicked. It
''' first builds every record in a temporary list, then replaces the contents of ListaFaults in one
''' go. The records are rotated so that the slot after the last-written index comes first.
''' </summary>
Public Class Fault_History

    Public Class Fault_Item
        Public Property FaultDate() As String
        Public Property FaultTime() As String
        Public Property FaultValue() As String
        Public Property FaultDescription() As String
        Public Property FaultIndex() As String
    End Class

    Public ListaFaults As New ComponentModel.BindingList(Of Fault_Item)

    Dim HISTORYFAULT_FIRSTDATA_ADDRESS As Integer = 1500
    Dim HISTORYFAULT_DATA_NO As Integer = 8
    ''' <summary>
    ''' Eight slots of eight registers each gives 64, so the index register is 1500 + 64 = 1564.
    ''' </summary>
    Dim HISTORYFAULT_REGISTER_NO As Integer = 8 * 8
    Dim HISTORYFAULT_INDEX_REGISTER As Integer = HISTORYFAULT_FIRSTDATA_ADDRESS + HISTORYFAULT_REGISTER_NO
    ''' <summary>
    ''' Starts at 0 and keeps its previous value if the index read fails.
    ''' </summary>
    Dim HISTORYFAULT_INDEX_NO As Integer

    Private Sub Fault_History_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Fault_History_Refresh()

    End Sub

    Sub Fault_History_Refresh()

        ' 1. Creo una lista temporanea privata
        Dim nuoviDati As New List(Of Fault_Item)()

        ' 3. Leggo l'indice dell'ultimo fault scritto
        Dim DataRegisters() As Integer = ReadRegisters(HISTORYFAULT_INDEX_REGISTER, 1, MainForm)
        If DataRegisters IsNot Nothing AndAlso DataRegisters.Length > 0 Then
            HISTORYFAULT_INDEX_NO = DataRegisters(0)
        End If

        ' i takes the values 0, 8, ..., 56, and each slot's registers start at 1500 + i; only
        ' offsets 0, 2, 4 and 6 are read.
        For i = 0 To HISTORYFAULT_REGISTER_NO - 1 Step 8
            Dim Data0() As Integer = ReadRegisters(HISTORYFAULT_FIRSTDATA_ADDRESS + i, 1, MainForm)
            Dim Data1() As Integer = ReadRegisters(HISTORYFAULT_FIRSTDATA_ADDRESS + i + 2, 1, MainForm)
            Dim Data2() As Integer = ReadRegisters(HISTORYFAULT_FIRSTDATA_ADDRESS + i + 4, 1, MainForm)
            Dim Data3() As Integer = ReadRegisters(HISTORYFAULT_FIRSTDATA_ADDRESS + i + 6, 1, MainForm)
            If Data0 Is Nothing OrElse Data0.Length = 0 OrElse Data1 Is Nothing OrElse Data1.Length = 0 OrElse
               Data2 Is Nothing OrElse Data2.Length = 0 OrElse Data3 Is Nothing OrElse Data3.Length = 0 Then
                ' A single failed read abandons the whole refresh, so ListaFaults and the grid
                ' keep their previous contents.
                Exit Sub
            End If

            ' Decodifica
            Dim FaultDescription As String
            ' A code of -1 marks an unused slot. Below, the date is made from the high byte of
            ' Data2 and the two bytes of Data3. The time uses the low byte of Data2 and the bytes
            ' of Data1, so Data1 = &H1E2D gives minutes 30 and seconds 45.
            If Data0(0) = -1 Then
                FaultDescription = "EMPTY MEMORY SLOT"
            Else
                FaultDescription = Fault_Decode(Data0(0))
            End If

            ' 4. Aggiungo un nuovo elemento SOLO alla lista temporanea privata
            nuoviDati.Add(New Fault_Item() With {
        .FaultDate = (Data2(0) >> 8) & "." & (Data3(0) And &HFF) & "." & (Data3(0) >> 8),
        .FaultTime = (Data2(0) And &HFF) & ":" & (Data1(0) >> 8) & ":" & (Data1(0) And &HFF),
        .FaultValue = Data0(0),
        .FaultDescription = FaultDescription
    })
        Next

        ' 2. Svuoto la lista pubblica
        ListaFaults.Clear()

        ' 5. Quando ho tutti i dati, li aggiungo alla lista pubblica ruotati a partire dall'indice

        If nuoviDati.Count > 0 Then
            ' Primi messi: quelli da indice +1 fino alla fine
            For i = Math.Min(HISTORYFAULT_INDEX_NO, nuoviDati.Count - 1) + 1 To nuoviDati.Count - 1
                ' With index 2, the order is slots 3 to 7 and then 0 to 2, so the last-written
                ' slot ends up last. An index above 7 is clamped to 7, which keeps the original
                ' order.
                ListaFaults.Add(nuoviDati(i))
            Next
            ' Poi: quelli da 0 fino a indice
            For i = 0 To Math.Min(HISTORYFAULT_INDEX_NO, nuoviDati.Count - 1)
                ListaFaults.Add(nuoviDati(i))
            Next
        End If

        ' 6. Refresh della griglia

        Fault_HistoryGridControl.DataSource = Nothing
        ' Clearing the source first makes the grid rebuild its columns from the new list.
        Fault_HistoryGridControl.DataSource = ListaFaults

        Dim view = TryCast(Fault_HistoryGridControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        If view IsNot Nothing Then
            If view.Columns("FaultDate") IsNot Nothing Then
                view.Columns("FaultDate").Caption = "Date"
                view.Columns("FaultTime").Caption = "Time"
                view.Columns("FaultValue").Caption = "Fault"
                view.Columns("FaultDescription").Caption = "Description"

                If view.Columns("FaultIndex") IsNot Nothing Then
                    view.Columns("FaultIndex").Visible = False
                End If

            End If
            ' Focuses the last row, which holds the last-written slot.
            view.MoveLast()
        End If

    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Fault_History_Refresh()
    End Sub

End Class
