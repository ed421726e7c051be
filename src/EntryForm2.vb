''' <summary>
''' Records an inspection entry and lists saved entries in a single cached window. SaveEntry checks
''' five required text boxes, inserts one row into kontroly_guide through the shared
''' Database.MyDBconnection, then refreshes RecordsView through ZapisKontrolu. GetInstance builds
''' the form on first request and reuses it until FormClosed clears the cached reference. SaveEntry
''' and ZapisKontrolu each open and close the same shared connection, so they must run one after the
''' other and never nested. On Load the list is filled newest first and the first tab is selected.
''' </summary>
Public NotInheritable Class EntryForm2
    Private Shared STATIC_FORM_REF As EntryForm2

    Public Shared Function GetInstance() As EntryForm2
        If STATIC_FORM_REF Is Nothing Then
            STATIC_FORM_REF = New EntryForm2()
            ' Without this handler a closed form would stay cached, and GetInstance would keep
            ' returning the disposed window.
            AddHandler STATIC_FORM_REF.FormClosed, AddressOf Me_FormClosed
        End If

        Return STATIC_FORM_REF
    End Function

    Private Shared Sub Me_FormClosed(sender As Object, e As FormClosedEventArgs)
        STATIC_FORM_REF = Nothing
    End Sub

    Public Sub SaveEntry(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click

        ' The shared connection must be closed on entry, because opening an already open
        ' OleDbConnection throws.
        Database.MyDBconnection.Open()
        Try

            ' zápis kontroly pro pracovníka
            Dim str_kontrol_jmeno As String = InspectedBox.Text.Trim               '' textové pole pro zápis do databáze
            Dim str_kontrol_pr_id As String = InspectedIdBox.Text.Trim
            Dim str_kontrol_vzdelani As String = EducationBox.Text.Trim
            Dim str_kontrol_kontrolor As String = InspectorBox.Text.Trim
            Dim str_kontrol_predadr As String = ReceiverBox.Text.Trim
            Dim str_kontrol_poznkont As String = SubjectBox.Text.Trim
            ' Fixed values are written to ID_kont_pr and stav for every new row, and stav shows as
            ' the last RecordsView column.
            Dim da_kont_jmeno As String = "---"
            Dim da_kont_vym As String = "moje"

            ' In VB a String equals Nothing when it is "", so a blank or spaces-only field fails here.
            ' SubjectBox and ChoiceCombo are not required.
            If str_kontrol_jmeno = Nothing OrElse str_kontrol_pr_id = Nothing OrElse str_kontrol_vzdelani = Nothing OrElse str_kontrol_kontrolor = Nothing OrElse str_kontrol_predadr = Nothing Then

                MsgBox("Pro uložení kontroly je třeba vyplnit všechny údaje.", MsgBoxStyle.Information, "Chybný záznam")

            Else

                ' zápis kontroly
                Dim ZAPISkontroly As New OleDb.OleDbCommand("INSERT INTO kontroly_guide (jmeno,kontroly,vyme_kont,kont_zdrav,dnes,obor,poznkont,ID_kont_pr,stav) VALUES (?,?,?,?,?,?,?,?,?)", Database.MyDBconnection)
                ' OleDb binds ? placeholders by position, not by name, so the order of these
                ' AddWithValue calls must match the column list. For example, the second value
                ' added, InspectedIdBox text, lands in the kontroly column.
                ZAPISkontroly.Parameters.AddWithValue("@jmeno", str_kontrol_jmeno)
                ZAPISkontroly.Parameters.AddWithValue("@kontroly", str_kontrol_pr_id)
                ZAPISkontroly.Parameters.AddWithValue("@vyme_kont", str_kontrol_vzdelani)
                ZAPISkontroly.Parameters.AddWithValue("@kont_zdrav", str_kontrol_kontrolor)
                ZAPISkontroly.Parameters.AddWithValue("@dnes", str_kontrol_predadr)
                ' ChoiceCombo text is passed untrimmed and may be empty, because it is not part of
                ' the required-field check.
                ZAPISkontroly.Parameters.AddWithValue("@obor", ChoiceCombo.Text)
                ZAPISkontroly.Parameters.AddWithValue("@poznkont", str_kontrol_poznkont)
                ZAPISkontroly.Parameters.AddWithValue("@ID_kont_pr", da_kont_jmeno)
                ZAPISkontroly.Parameters.AddWithValue("@stav", da_kont_vym)
                ZAPISkontroly.ExecuteNonQuery()
                ZAPISkontroly.Dispose()

                MsgBox("Záznam proběhl v pořádku.", MsgBoxStyle.Information, "Záznam uložen.")

                ' vyčištění vstupních polí
                InspectedBox.Clear()
                ' The boxes are cleared only after a successful insert, so text that fails the
                ' check stays for correction. ChoiceCombo keeps its current choice.
                InspectedIdBox.Clear()
                EducationBox.Clear()
                InspectorBox.Clear()
                ReceiverBox.Clear()
                SubjectBox.Clear()

            End If

        Finally
            ' The Finally block closes the connection even when the insert throws, so the next
            ' open can succeed.
            Database.MyDBconnection.Close()
        End Try

        ' This runs after the Finally block has closed the connection, which ZapisKontrolu needs
        ' before it opens it again. It also runs when the check failed and only redraws the same
        ' rows.
        ZapisKontrolu()

    End Sub

    Public Sub ReloadAndShowFirstTab(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ZapisKontrolu()
        MainTabs.SelectTab(0)

    End Sub


    ''' <summary>
    ''' Reloads every kontroly_guide row into RecordsView with the highest Id on top. The item text
    ''' is Id, followed by jmeno, kontroly, vyme_kont, kont_zdrav, dnes and stav.
    ''' </summary>
    Private Sub ZapisKontrolu()

        Database.MyDBconnection.Open()

        Dim tblKontroly As New DataTable("kontroly")
        Dim DataAdapterKontroly As OleDb.OleDbDataAdapter = Nothing

        ' Naplnění datové tabulky daty z tabulky
        DataAdapterKontroly = New OleDb.OleDbDataAdapter("SELECT * FROM kontroly_guide ORDER BY kontroly_guide.Id desc", Database.MyDBconnection)
        Try
            DataAdapterKontroly.Fill(tblKontroly)

            Dim iKG As Integer = 0
            Dim itmKG As ListViewItem

            ' Naplnění položek Listview
            RecordsView.Items.Clear()
            ' The list was cleared first, so an empty table leaves RecordsView empty.
            For iKG = 0 To tblKontroly.Rows.Count - 1
                itmKG = New ListViewItem()
                ' ToString turns a DBNull cell into an empty string instead of throwing.
                itmKG.Text = tblKontroly.Rows(iKG).Item("Id").ToString
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("jmeno").ToString)
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("kontroly").ToString)
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("vyme_kont").ToString)
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("kont_zdrav").ToString)
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("dnes").ToString)
                itmKG.SubItems.Add(tblKontroly.Rows(iKG).Item("stav").ToString)
                RecordsView.Items.Add(itmKG)
            Next

        Finally
            DataAdapterKontroly.Dispose()

            Database.MyDBconnection.Close()
        End Try

    End Sub

    Public Sub ClearFields(sender As System.Object, e As System.EventArgs) Handles ClearButton.Click

        ' Vyčištění jednotlivých polí
        InspectedBox.Clear()
        InspectedIdBox.Clear()
        EducationBox.Clear()
        InspectorBox.Clear()
        ReceiverBox.Clear()
        SubjectBox.Clear()

    End Sub

End Class
