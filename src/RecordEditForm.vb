' Maintains Bankovni_izvodi rows: the list shows each row, and the name and amount boxes feed
' either an insert or an update. isEditing and editingId choose which one runs. EditSelectedRecord
' sets both from the selected row, and ClearFields puts the form back into add mode; ClearFields
' runs on load, on cancel and after every save. Each database step opens and then closes the
' shared Database.StatementConnection, so no two steps can hold it open at once.
Imports System.Data.OleDb

Public NotInheritable Class RecordEditForm

#Region "Instantiating"
    'Form je Singleton
    Private Shared instance As RecordEditForm
    Public Shared Function GetInstance() As RecordEditForm
        If instance Is Nothing Then
            instance = New RecordEditForm
            AddHandler instance.FormClosed, AddressOf OnInstanceClosed
        End If
        Return instance
    End Function
    Private Shared Sub OnInstanceClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        instance = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' True only between EditSelectedRecord and the next ClearFields. While it is true, OnSaveClick
    ''' updates the row that editingId names instead of inserting a new one.
    ''' </summary>
    Dim isEditing As Boolean = False
    Dim editingId As Integer


    Public Sub OnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ClearFields()

        isEditing = False
    End Sub

    Public Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        LoadRecords()

        ' Runs after LoadRecords so the form starts in add mode, with the button reading Dodaj.
        ClearFields()
    End Sub

    ''' <summary>
    ''' Uses the shared connection Database.StatementConnection and closes it at the end, because
    ''' Open on an already open OleDbConnection throws.
    ''' </summary>
    Private Sub LoadRecords()
        '*******************************************
        Database.StatementConnection.Open()

        '*******************************************
        Dim table As New DataTable("rev")

        '*******************************************
        Database.StatementAdapter = New OleDbDataAdapter("select * from  Bankovni_izvodi", Database.StatementConnection)

        Try
            Database.StatementAdapter.Fill(table)

            RecordList.Items.Clear()

            Dim do1 As Integer = 0

            ' The loop runs zero times on an empty table, which leaves the list cleared.
            For do1 = 0 To table.Rows.Count - 1

                Dim listeItemID As New ListViewItem()

                listeItemID.Text = table.Rows(do1)("Id")

                ' EditSelectedRecord reads SubItems(2) and SubItems(3); the name in SubItems(3) has no
                ' column of its own.
                listeItemID.SubItems.Add(table.Rows(do1)("Datum").ToString())

                listeItemID.SubItems.Add(table.Rows(do1)(ResourceStringCache.GetString(2082114126)).ToString())

                listeItemID.SubItems.Add(table.Rows(do1)("Naziv_izvoda").ToString())

                RecordList.Items.Add(listeItemID)

            Next

        Finally
            '*******************************************
            Database.StatementAdapter.Dispose()
            Database.StatementConnection.Close()
        End Try
        '*******************************************
    End Sub


    ''' <summary>
    ''' Lets through digits, backspace and period and drops other keys. OnSaveClick
    ''' still checks the text with IsNumeric.
    ''' </summary>
    Public Sub OnAmountKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'samo broj
        If (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If

    End Sub

    Public Sub OnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim OnPorukaRadnja As MsgBoxResult


        ' Or evaluates both sides. A blank name or an amount that IsNumeric rejects, such as "" or
        ' "abc", stops the save before the confirmation prompt.
        If Me.NameBox.Text.Trim() = "" Or Not IsNumeric(Me.AmountBox.Text.Trim()) Then
            MsgBox("Ispunite svojstva u traženom formatu.", MsgBoxStyle.Information, "Upozorenje")
            Return
        End If

        OnPorukaRadnja = MsgBox("Da li ste sigurni?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Primarno Pitanje")
        If OnPorukaRadnja = MsgBoxResult.Yes Then
            If (isEditing = False) Then
                'u bazu
                Database.StatementConnection.Open()
                ' The insert stores the trimmed amount text as typed, with no scaling. OLE DB
                ' binds the ? placeholders by position, so the two AddWithValue calls must stay in
                ' this order.
                Dim oleSett As OleDbCommand = New System.Data.OleDb.OleDbCommand("insert into Bankovni_izvodi ([Naziv_izvoda],[Broj_naloga_za_uplatu]) values(?,?)", Database.StatementConnection)
                oleSett.Parameters.AddWithValue("?", Me.NameBox.Text.Trim())
                oleSett.Parameters.AddWithValue("?", Me.AmountBox.Text.Trim())

                oleSett.ExecuteNonQuery()

                Database.StatementConnection.Close()
            Else
                Database.StatementConnection.Open()
                Dim oleSett As OleDbCommand = New System.Data.OleDb.OleDbCommand("update Bankovni_izvodi set [Naziv_izvoda]=?,[Broj_naloga_za_uplatu]=?  WHERE [Id] = ?", Database.StatementConnection)
                oleSett.Parameters.AddWithValue("?", Me.NameBox.Text.Trim())
                ' The update divides by 100, reversing the ×100 that EditSelectedRecord applies. A
                ' box value of 1250 gives Val 1250 / 100 = 12.5, which is written as "12.5" in the
                ' invariant culture whatever the user's locale.
                oleSett.Parameters.AddWithValue("?", (Val(Me.AmountBox.Text.Trim()) / 100).ToString(Globalization.CultureInfo.InvariantCulture))
                ' The third positional value fills the WHERE [Id] placeholder.
                oleSett.Parameters.AddWithValue("?", Me.editingId)

                oleSett.ExecuteNonQuery()

                Database.StatementConnection.Close()
            End If
            'prozor
            MsgBox("Šifrant je ažuriran!", MsgBoxStyle.Information, ResourceStringCache.GetString(2082114631))

            ' Reloading comes after the connection was closed above, because LoadRecords opens it
            ' again.
            LoadRecords()
            ClearFields()
        End If
        '******************************************************
    End Sub

    Private Sub ClearFields()
        Me.NameBox.Clear()

        Me.AmountBox.Clear()

        isEditing = False
        ' Also leaves edit mode, so the next save after a cancel or a completed save inserts
        ' rather than updates.
        Me.SaveButton.Text = "Dodaj"
    End Sub

    Public Sub EditSelectedRecord(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim OnPorukaRadnja As MsgBoxResult

        OnPorukaRadnja = MsgBox("Izmjeniti izvod?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Primarno Pitanje")
        If OnPorukaRadnja = MsgBoxResult.Yes Then

            ' SelectedItems(0) throws if no row is selected, and Integer.Parse throws if the Id
            ' text is not a whole number.
            Me.editingId = Integer.Parse(RecordList.SelectedItems(0).Text)

            Me.NameBox.Text = RecordList.SelectedItems(0).SubItems(3).Text

            ' Val reads the leading number with a period as the decimal point and stops at the
            ' first other character. For example, "0.05" gives 5, "12.5" gives 1250 and "" gives
            ' 0.
            Me.AmountBox.Text = Convert.ToString(Val(RecordList.SelectedItems(0).SubItems(2).Text) * 100)

            isEditing = True
            'preimenuj
            Me.SaveButton.Text = "Ažuriraj"


        End If
    End Sub

End Class
