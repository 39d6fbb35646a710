''' <summary>
''' Lists customers whose name contains the search text, showing each one's name and phone. On Enter
''' or a double-click, it hands the focused row to the screen selected by Gonderen and closes with
''' OK. Loading the form and every edit of the search box both rerun Listele, so the list always
''' reflects the current text. Enter in the search box focuses the first row and reuses the
''' double-click handler.
''' </summary>
Public Class ListMusteriler

    Private Sub ListMusteriler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Listele()
    End Sub

    Private Sub Listele()
        Dim liste As ListViewItem
        ' The search text goes in as a DAO parameter wrapped in * wildcards. An empty box
        ' therefore matches every name, and "AL" matches any name containing AL.
        Dim sorgu As DAO.QueryDef = dbT.CreateQueryDef("", "PARAMETERS pAdSoyad Text(255); SELECT AdSoyad, Telefon FROM Musteriler WHERE AdSoyad LIKE '*' & pAdSoyad & '*'")
        sorgu.Parameters("pAdSoyad").Value = tAdSoyad.Text
        Dim data As DAO.Recordset = sorgu.OpenRecordset()
        lMusteriler.Items.Clear()
        If data.EOF = False Then
            data.MoveFirst()
            Do Until data.EOF = True
                liste = lMusteriler.Items.Add(data.Fields("AdSoyad").Value)
                liste.SubItems.Add(data.Fields("Telefon").Value.ToString)
                data.MoveNext()
            Loop
        End If
        ' After the loop has walked to EOF, every row has been visited, so RecordCount equals the
        ' number of items just added, or 0 when nothing matched.
        tInfo.Text = data.RecordCount & " uygun kayıt bulundu."
    End Sub

    Private Sub tAdSoyad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tAdSoyad.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If Not lMusteriler.Items.Count = 0 Then
                ' Because the list sorts ascending, item 0 is the alphabetically first match.
                ' Focusing it makes it the FocusedItem that the double-click handler reads.
                lMusteriler.Items(0).Focused = True
                lMusteriler_MouseDoubleClick("Kısayol Menüsü", Nothing)
            End If
        End If
    End Sub
    Private Sub tAdSoyad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tAdSoyad.TextChanged
        SQLDeInject(tAdSoyad.Text)
        Listele()
    End Sub

    Private Sub lMusteriler_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lMusteriler.KeyPress
        If Asc(e.KeyChar) = Keys.Enter AndAlso lMusteriler.FocusedItem IsNot Nothing Then
            lMusteriler_MouseDoubleClick("Kısayol Menüsü", Nothing)
        End If
    End Sub

    Private Sub lMusteriler_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lMusteriler.MouseDoubleClick
        ' Case 1 writes to the currently selected tab. Case 2 writes to the report wizard and to
        ' AktifMusteri slot 4. Case 4 writes only the id. For any other value, nothing is written,
        ' but the dialog still returns OK.
        Select Case Gonderen
            Case 1
                MMMain.tAdSoyad(MMMain.TabC.SelectedIndex).Text = lMusteriler.FocusedItem.SubItems(0).Text
                MMMain.tTel(MMMain.TabC.SelectedIndex).Text = lMusteriler.FocusedItem.SubItems(1).Text
                AktifMusteri(MMMain.TabC.SelectedIndex) = GetMusID(lMusteriler.FocusedItem.SubItems(0).Text, lMusteriler.FocusedItem.SubItems(1).Text)
            Case 2
                ReportWizard.tAdSoyad.Text = lMusteriler.FocusedItem.SubItems(0).Text
                AktifMusteri(4) = GetMusID(lMusteriler.FocusedItem.SubItems(0).Text, lMusteriler.FocusedItem.SubItems(1).Text)
            Case 4
                GeneralSettings.lHiddenCID.Text = GetMusID(lMusteriler.FocusedItem.SubItems(0).Text, lMusteriler.FocusedItem.SubItems(1).Text)
        End Select
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListMusteriler_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
End Class
