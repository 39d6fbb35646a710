Imports DAO

''' <summary>
''' Shows products from Urunler in a dialog and passes the chosen barcode, with a typed quantity, to
''' MMMain.AddNewProductToList. Load fills the category combo and calls Listele. Every change to the
''' search text or the category calls Listele again, and Listele rebuilds the whole list. Enter in the
''' search box picks the top row, and Enter or a double-click in the list picks the focused row. All
''' of these go through lUrunler_DoubleClick, which closes the form once a quantity is given.
''' </summary>
Public Class ListUrunler

    Private Sub ListUrunler_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The form is disposed as it closes, so each use needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub ListUrunler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rs = dbT.OpenRecordset("SELECT Adi FROM UKategoriler")
        comKategoriler.Items.Clear()
        ' The blank item at index 0 means no category filter, and Listele treats index 0 or -1 that
        ' way.
        comKategoriler.Items.Add("")
        Do While Not rs.EOF
            comKategoriler.Items.Add(rs.Fields("Adi").Value)
            rs.MoveNext()
        Loop

        Listele()
    End Sub

    Private Sub tArama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tArama.KeyPress
        ' Enter always acts on the first row, and that row is marked Focused because
        ' lUrunler_DoubleClick reads FocusedItem.
        If Asc(e.KeyChar) = Keys.Enter Then
            If lUrunler.Items.Count <> 0 Then
                lUrunler.Items(0).Focused = True
                lUrunler_DoubleClick("Kısayol Menüsü", Nothing)
            End If
        End If
    End Sub

    Private Sub tArama_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tArama.TextChanged
        SQLDeInject(tArama.Text)
        Listele()
    End Sub

    Private Sub Listele(Optional ByVal SQL As String = Nothing)
        Dim rs As Recordset
        ' An empty box equals Nothing in VB string comparison, so with no category this shows the
        ' 25 barcodes with the largest summed UrunMiktar in SatUrunler.
        If tArama.Text = Nothing AndAlso (comKategoriler.SelectedIndex = 0 OrElse comKategoriler.SelectedIndex = -1) Then
            SQL = "SELECT * FROM Urunler WHERE UrunBarkod IN (SELECT TOP 25 SatUrunler.UrunBarkod FROM(SatUrunler)GROUP BY SatUrunler.UrunBarkod ORDER BY Sum(SatUrunler.UrunMiktar) DESC)"
            rs = dbT.OpenRecordset(SQL)
        Else
            Select Case comKategoriler.Text
                Case Nothing
                    ' Quotes are doubled for the SQL literal and * is the Jet wildcard, so typing
                    ' "ab" matches names or barcodes starting with "ab".
                    rs = dbT.OpenRecordset("SELECT * FROM Urunler WHERE (UrunAd LIKE '" & Replace(tArama.Text, "'", "''") & "*' OR UrunBarkod Like'" & Replace(tArama.Text, "'", "''") & "*')")
                Case Else
                    rs = dbT.OpenRecordset("SELECT * FROM Urunler WHERE (UrunAd LIKE '" & Replace(tArama.Text, "'", "''") & "*' OR UrunBarkod Like'" & Replace(tArama.Text, "'", "''") & "*') AND UrunKatID =" & GetCatID(comKategoriler.Text) & "")
            End Select
        End If

        lUrunler.Items.Clear()
        ' An empty result is at EOF at once, which leaves the list cleared.
        If Not rs.EOF Then
            Dim LItem As ListViewItem
            rs.MoveFirst()
            Do While Not rs.EOF
                LItem = lUrunler.Items.Add(rs.Fields("UrunBarkod").Value)
                LItem.SubItems.Add(rs.Fields("UrunAd").Value)
                LItem.SubItems.Add(rs.Fields("UrunSayi").Value.ToString)
                LItem.SubItems.Add(rs.Fields("UrunBirimFiyat").Value.ToString)

                rs.MoveNext()
            Loop
        End If
        If SQL <> Nothing Then
            tInfo.Text = "En çok satan ilk 25 ürün listeleniyor."
        Else
            ' The loop has already walked to EOF, so RecordCount covers every returned row.
            tInfo.Text = rs.RecordCount & " uygun kayıt bulundu."
        End If
    End Sub

    Private Sub lUrunler_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lUrunler.DoubleClick
        Dim Count As Integer, Tamam As Boolean = False
        Dim UrunBarkod As String = lUrunler.FocusedItem.SubItems(0).Text

        Do Until Tamam = True
            ' Only the first four characters reach Val, which caps the quantity at 9999. Val reads
            ' leading digits, so "12a" gives 12 and "0" asks again, while Cancel or empty input
            ' ends the pick and leaves the list open.
            Dim Girdi As String = InputBox("Kaç ürün eklenecek", , "1")
            If Girdi = "" Then Exit Sub
            Count = Val(Mid(Girdi, 1, 4))
            If Count > 0 Then
                Tamam = True
            Else
                MsgBox("Geçerli bir ürün sayısı giriniz", MsgBoxStyle.Information)
            End If
        Loop

        MMMain.AddNewProductToList(UrunBarkod, Count, True)
        Me.Close()
    End Sub

    Private Sub lUrunler_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lUrunler.KeyPress
        If Asc(e.KeyChar) = Keys.Enter AndAlso lUrunler.FocusedItem IsNot Nothing Then
            lUrunler_DoubleClick("Kısayol Menüsü", Nothing)
        End If
    End Sub

    Private Sub comKategoriler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comKategoriler.SelectedIndexChanged
        ' Choosing the blank entry with an empty search box returns the list to the top-25 view.
        Listele()
    End Sub

End Class
