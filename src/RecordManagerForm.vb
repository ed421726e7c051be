Imports System.Data.OleDb

Public NotInheritable Class RecordManagerForm
    ''' <summary>
    ''' The one shared form that GetInstance hands out; it is set back to Nothing when the form
    ''' closes.
    ''' </summary>
    Private Shared _instance As RecordManagerForm
    ''' <summary>
    ''' Id of the row loaded for editing. EditSelectedRecord sets it, and SaveRecord reads it only
    ''' in update mode.
    ''' </summary>
    Private id_edit As Integer
    Public Shared Function GetInstance() As RecordManagerForm
        If (_instance Is Nothing) Then
            _instance = New RecordManagerForm
            ' Clearing the shared field on close makes the next GetInstance call build a new form
            ' instead of returning the closed one.
            AddHandler _instance.FormClosed, AddressOf _instance_FormClosed
        End If
        Return _instance
    End Function

    Private Shared Sub _instance_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        _instance = Nothing
    End Sub
    Public Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs)
        MainTabs.SelectTab(0)
        ' The list is filled as soon as the form loads, with the first tab shown.
        showHires()


    End Sub

    Private Sub showHires()
        ' The shared connection is opened here and closed at the end, so the caller must not
        ' already have it open; SaveRecord calls this only after its Finally block has closed it.
        conAccess.Open()
        Dim dtHires As New DataTable("hires")
        Dim da As OleDbDataAdapter = Nothing

        da = New OleDbDataAdapter("SELECT * FROM hires", conAccess)
        da.Fill(dtHires)
        Dim loopCount1 As Integer = 0
        RecordList.Items.Clear()
        loopCount1 = 0 'vycisti to a setne to na nulu, ze zacina
        ' Goes through rows 0 to Count-1; an empty table leaves the list empty.
        While loopCount1 <= (dtHires.Rows.Count - 1)
            Dim lvHires As New ListViewItem
            ' Column order matters: the id becomes the item text, and subitems 1 to 4 are read
            ' back by index in EditSelectedRecord.
            lvHires.Text = dtHires.Rows(loopCount1)("id")
            lvHires.SubItems.Add(dtHires.Rows(loopCount1)("Mesiac").ToString)
            lvHires.SubItems.Add(dtHires.Rows(loopCount1)("Kagáry").ToString)
            lvHires.SubItems.Add(dtHires.Rows(loopCount1)("Odpochylené").ToString)
            lvHires.SubItems.Add(dtHires.Rows(loopCount1)("Aktualne na oddelenì").ToString)

            Me.RecordList.Items.Add(lvHires)

            loopCount1 += 1
        End While
        da.Dispose()
        conAccess.Close()
    End Sub


    'Zmazeme hodnoty z textboxov
    Public Sub ClearInputs(ByVal sender As Object, ByVal e As EventArgs)
        NameBox.Clear()
        CodeBox.Clear()
        AmountBox.Clear()
        DescriptionBox.Clear()
        ' The button caption also works as the mode flag: "&Pridaj" means SaveRecord inserts, and
        ' any other caption means it updates the row in id_edit.
        SaveButton.Text = "&Pridaj"
    End Sub

    'Zapiseme nove najatia do databazy
    Public Sub SaveRecord(ByVal sender As Object, ByVal e As EventArgs)
        conAccess.Open()
        Try

            ' Do premennych si priradujem data - vysledky
            Dim mesiac As String = NameBox.Text.Trim
            Dim kagary As String = CodeBox.Text.Trim
            Dim odpochylene As String = AmountBox.Text.Trim
            Dim aktualne As String = DescriptionBox.Text.Trim

            Dim vychod As String = "Vychod"
            ' Kontrola ze nechybaju polozky
            If kagary = "" OrElse odpochylene = "" OrElse aktualne = "" Then

                ' Jednoducha sprava
                MsgBox("Prosím vyplňte všetky potrebné políčka!", MsgBoxStyle.Information, "Upozornenie")
            Else

                ' Chooses insert or update by the exact caption text, so changing the caption
                ' string changes the behaviour.
                If SaveButton.Text = "&Pridaj" Then

                    ' Zapisem v ACCESS DATABASE jedna hodnota

                    Dim kom_checkOddelenie As String = "select * from hires where Mesiac = " & dbnorm(mesiac, 2)

                    ' Before inserting, looks for a row with the same Mesiac; if one is found,
                    ' nothing is inserted.
                    Dim cmd_checkOddelenie As New OleDbCommand(kom_checkOddelenie, conAccess)
                    Dim dr_checkOddelenie As OleDbDataReader
                    dr_checkOddelenie = cmd_checkOddelenie.ExecuteReader
                    Try
                        If dr_checkOddelenie.Read <> True Then
                            ' The reader is closed before the insert runs on the same connection.
                            dr_checkOddelenie.Close()

                            ' An insert also stores the constant vychod in Oddelenie; the update
                            ' below leaves that column as it is.
                            Dim data4 As New OleDbCommand("insert into hires(Mesiac, Kagáry, Odpochylené, [Aktualne na oddelenì], Oddelenie)
                        values(" & dbnorm(mesiac, 2) & ", " & dbnorm(kagary, 2) & ", " & dbnorm(odpochylene, 2) & ", " & dbnorm(aktualne, 2) & ", " & dbnorm(vychod, 2) & ")", conAccess)

                            data4.ExecuteNonQuery()
                            data4.Dispose()

                            MsgBox("Dáta boli úspešne zapísané!", MsgBoxStyle.Information, "Upozornenie")


                            NameBox.Clear()
                            CodeBox.Clear()
                            AmountBox.Clear()
                            DescriptionBox.Clear()
                        Else
                            dr_checkOddelenie.Close()
                            MsgBox("Takéto mesačné zapatie už existuje", MsgBoxStyle.Exclamation, "Upozornenie")
                        End If
                    Catch ex As Exception


                        ' Only errors from the duplicate check or the insert are shown here; an
                        ' error in the update leaves the method after Finally, so showHires is not
                        ' reached.
                        MessageBox.Show(ex.Message)
                    End Try

                Else

                    ' Toto je na Update poznamky
                    Dim data6 As New OleDbCommand("update hires set Mesiac = " & dbnorm(mesiac, 2) & ", Kagáry = " & dbnorm(kagary, 2) & ", Odpochylené = " & dbnorm(odpochylene, 2) & ", [Aktualne na oddelenì] = " & dbnorm(aktualne, 2) & " where id = " & id_edit.ToString, conAccess)

                    data6.ExecuteNonQuery()  ' Toto zmeni data  v databazi
                    data6.Dispose()

                    MsgBox("Pôvodné dáta boli aktualizované!", MsgBoxStyle.Information, "Upozornenie")

                    ' Puts the form back into insert mode; id_edit keeps its old value but is not
                    ' read again until the next edit.
                    SaveButton.Text = "&Pridaj"
                    NameBox.Clear()
                    CodeBox.Clear()
                    AmountBox.Clear()
                    DescriptionBox.Clear()


                End If

            End If

        Finally
            ' Runs on every path, including the missing-field message, so showHires can reopen the
            ' connection.
            conAccess.Close()
        End Try

        ' Reloads the list so a new or changed row shows up.
        showHires()
    End Sub
    'Toto je na dvojklik Upravy
    Public Sub EditSelectedRecord(ByVal sender As Object, ByVal e As EventArgs)
        Dim vysledok As MsgBoxResult
        vysledok = MsgBox("Ste si naozaj istý, že chcete upravovať?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Upozornenie")
        If vysledok = MsgBoxResult.Yes Then
            ' Needs at least one selected row; only the first one is used. The id column must
            ' parse as an Integer for the update's where clause.
            id_edit = Integer.Parse(RecordList.SelectedItems(0).Text)
            NameBox.Text = RecordList.SelectedItems(0).SubItems(1).Text
            CodeBox.Text = RecordList.SelectedItems(0).SubItems(2).Text
            AmountBox.Text = RecordList.SelectedItems(0).SubItems(3).Text
            DescriptionBox.Text = RecordList.SelectedItems(0).SubItems(4).Text
            MainTabs.SelectTab(0)
            ' This caption switches SaveRecord to update mode for the row stored in id_edit.
            SaveButton.Text = "&Aktualizovat"
        End If

    End Sub

    ' Toto je na vyber v List Boxe
    Public Sub OnSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
