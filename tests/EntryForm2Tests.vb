''' <summary>
''' Checks the second entry form's save path. A complete entry is inserted into kontroly_guide, the
''' boxes are cleared, and both lists show the new rows. An entry with a blank field is refused, and
''' nothing is written. Each test first counts the existing rows, because rows saved earlier stay in
''' the table and the expected ids and counts are built on that number.
''' </summary>
Public NotInheritable Class EntryForm2Tests
    ''' <summary>
    ''' Sets all seven inputs and derives the identifier from the name, so the two saved rows can be
    ''' told apart.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As EntryForm2, ByVal name As String)
        form.InspectedBox.Text = name
        form.EducationBox.Text = "VŠ"
        form.InspectedIdBox.Text = "K-" & name
        form.InspectorBox.Text = "zdravý"
        form.ReceiverBox.Text = "15.12.2026"
        form.SubjectBox.Text = "bez závad"
        form.ChoiceCombo.SelectedIndex = 1
    End Sub

    Public Shared Sub SaveInsertsClearsAndRefreshesTheLists()
        Dim before As Long = CLng(Ui.Query("SELECT count(*) FROM kontroly_guide").Rows(0)(0))
        Ui.InDialog(Of EntryForm2)(AddressOf Ui.Main.ToolbarEntry2Button.PerformClick,
            Sub(form)
                Ui.Check(0, form.MainTabs.SelectedIndex, "entry tab selected")
                Ui.Messages.Clear()
                ' Two saves in a row must both succeed with the same message, so the first save
                ' has to leave the form ready for the second.
                For Each name In {"Adam", "Berta"}
                    Fill(form, name)
                    Ui.Answer(DialogResult.OK)
                    form.SaveButton.PerformClick()
                Next
                Ui.Check("Záznam uložen.: Záznam proběhl v pořádku.", Ui.Messages.Distinct().Single(), "saved")
                Ui.Check("||||||DEP", String.Join("|", form.InspectedBox.Text, form.EducationBox.Text, form.InspectedIdBox.Text, form.InspectorBox.Text, form.ReceiverBox.Text, form.SubjectBox.Text, form.ChoiceCombo.Text), "boxes cleared")
                ' The form's list puts the newest row first, so item 0 is Berta, with id before +
                ' 2.
                Ui.Check((before + 2).ToString() & "|Berta|K-Berta|VŠ|zdravý|15.12.2026|moje", form.RecordsView.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).Aggregate(Function(a, b) a & "|" & b), "newest first")
                Ui.Check(CInt(before + 2), form.RecordsView.Items.Count, "inspections")
            End Sub)
        ' In the stored row, '---' and 'moje' fill columns that no box sets here.
        Dim row = Ui.Query("SELECT jmeno, kontroly, vyme_kont, kont_zdrav, dnes, obor, poznkont, ID_kont_pr, stav FROM kontroly_guide ORDER BY Id DESC").Rows(0)
        Ui.Check("Berta|K-Berta|VŠ|zdravý|15.12.2026|DEP|bez závad|---|moje", String.Join("|", row.ItemArray), "saved row")
        ' The item list shows rows oldest first, so after skipping the earlier rows, Adam comes
        ' before Berta.
        Ui.InDialog(Of ItemListForm)(AddressOf Ui.Main.ViewMenuItemListItem.PerformClick,
            Sub(form) Ui.Check("Adam|Berta", String.Join("|", form.ItemListView.Items.Cast(Of ListViewItem).Skip(CInt(before)).Select(Function(i) i.SubItems(1).Text)), "oldest first"))
    End Sub

    Public Shared Sub SaveRefusesAMissingFieldAndHotovoClears()
        Dim before As Object = Ui.Query("SELECT count(*) FROM kontroly_guide").Rows(0)(0)
        Ui.InDialog(Of EntryForm2)(AddressOf Ui.Main.ToolbarEntry2Button.PerformClick,
            Sub(form)
                Fill(form, "Cyril")
                ' A receiver made only of spaces counts as a missing field.
                form.ReceiverBox.Text = "  "
                Ui.Messages.Clear()
                Ui.Answer(DialogResult.OK)
                form.SaveButton.PerformClick()
                Ui.Check("Chybný záznam: Pro uložení kontroly je třeba vyplnit všechny údaje.", Ui.Messages.Single(), "missing field")
                Ui.Check(before, Ui.Query("SELECT count(*) FROM kontroly_guide").Rows(0)(0), "nothing saved")
                form.ClearButton.PerformClick()
                Ui.Check("||||||DEP", String.Join("|", form.InspectedBox.Text, form.EducationBox.Text, form.InspectedIdBox.Text, form.InspectorBox.Text, form.ReceiverBox.Text, form.SubjectBox.Text, form.ChoiceCombo.Text), "Hotovo clears")
            End Sub)
    End Sub
End Class
