''' <summary>
''' Lets staff run either a simple daily or monthly report, or an advanced report built from three
''' optional filters: customer, date range and hour range. Each filter's radio pair enables or
''' disables its own inputs. The advanced OK handler packs the three "specify" choices into a bit
''' code and calls the matching MMReport method with the raw text of the inputs. Both OK handlers
''' show Panel1 as a loading overlay before the report call and then close the form. On load, the
''' advanced group is disabled in demo mode.
''' </summary>
Public Class ReportWizard

    Private Sub ReportWizard_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means an instance can't be shown again after it closes.
        Me.Dispose()
    End Sub

    Private Sub cChoosePerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cChoosePerson.Click
        ' Gonderen is set before ShowDialog so it already holds 2 while ListMusteriler is open.
        Gonderen = 2
        ListMusteriler.ShowDialog()
    End Sub

    Private Sub cOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cOk.Click
        Panel1.Visible = True
        Panel1.Focus()
        ' Each selected filter adds its own bit: customer 2, dates 4, hours 8. For example,
        ' customer plus hours gives 2 + 8 = 10, which calls musteriVeSaatler.
        Dim s As Byte = 0

        If Me.musteriler1.Checked Then s = 2
        If Me.tarihler1.Checked Then s = s + 4
        If Me.saatler1.Checked Then s = s + 8
        ' Without a chosen customer, any customer combination goes to case 2, which warns.
        If Me.musteriler1.Checked AndAlso AktifMusteri(4) = 0 Then s = 2

        Select Case s
            Case 0
                MMReport.All()
            Case 2
                ' A zero at AktifMusteri(4) counts as no customer chosen. The overlay is hidden
                ' here because Exit Sub skips Close.
                If AktifMusteri(4) = 0 Then
                    Panel1.Visible = False
                    MsgBox("Müşteriler alanında Müşteri belirtmediniz. Müşteri seçmek istemiyorsanız" + vbNewLine + "Herhangi bir müşteri seçeneğini seçiniz.", MsgBoxStyle.Information)
                    Exit Sub
                Else
                    MMReport.musteri(AktifMusteri(4))
                End If

            Case 4
                ' The pickers' Text is passed, so dates arrive in their dd.MM.yyyy custom format.
                MMReport.ikiTarih(dtpIlk.Text, dtpSon.Text)
            Case 6
                MMReport.musteriVeTarihler(AktifMusteri(4), dtpIlk.Text, dtpSon.Text)
            Case 8
                MMReport.ikiSaat(tIlkSaat.Text, tSonSaat.Text)
            Case 10
                MMReport.musteriVeSaatler(AktifMusteri(4), tIlkSaat.Text, tSonSaat.Text)
            Case 12
                MMReport.tarihlerVeSaatler(dtpIlk.Text, dtpSon.Text, tIlkSaat.Text, tSonSaat.Text)
            Case 14
                MMReport.musteriTarihlerVeSaatler(AktifMusteri(4), dtpIlk.Text, dtpSon.Text, tIlkSaat.Text, tSonSaat.Text)
            Case Else
                MsgBox("Bilinmeyen kod, lütfen Elnovan'la irtibata geçin" & vbNewLine & "Tel .: + 90(555) 000 00 00")
        End Select

        ' Closing raises FormClosed, which disposes the form.
        Me.Close()
    End Sub

    Private Sub Ok2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel1.Visible = True
        If GunlukRadio.Checked = True Then
            MMReport.Gunluk()
        Else
            MMReport.Aylik()
        End If
        Me.Close()
    End Sub

    Private Sub ReportWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If WorkingMode = "Demo" Then
            GelismisBox.Enabled = False
        Else
            GelismisBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both radios share this handler, so it fires twice per switch; the result depends only on
    ''' musteriler0.
    ''' </summary>
    Private Sub musteriler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musteriler1.CheckedChanged, musteriler0.CheckedChanged
        If musteriler0.Checked = True Then
            cChoosePerson.Enabled = False
            tAdSoyad.Enabled = False
        Else
            cChoosePerson.Enabled = True
            tAdSoyad.Enabled = True
        End If
    End Sub
    Private Sub tarihler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tarihler1.CheckedChanged, tarihler0.CheckedChanged
        If tarihler0.Checked = True Then
            dtpIlk.Enabled = False
            dtpSon.Enabled = False
        Else
            dtpIlk.Enabled = True
            dtpSon.Enabled = True
        End If
    End Sub
    Private Sub saatler_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saatler1.CheckedChanged, saatler0.CheckedChanged
        If saatler0.Checked = True Then
            tIlkSaat.Enabled = False
            tSonSaat.Enabled = False
        Else
            tIlkSaat.Enabled = True
            tSonSaat.Enabled = True
        End If
    End Sub
End Class
