Public Class About
    
    ''' <summary>
    ''' Overwrites the designer's placeholder captions at load, reading the name and version from
    ''' the running application's assembly attributes.
    ''' </summary>
    Private Sub About_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'bilgileri verelim
        lPName.Text = "Özgün Adı: " & Application.ProductName
        lVer.Text = "Sürümü: " & Application.ProductVersion
    End Sub

    Private Sub llWeb_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles llWeb.LinkClicked
        ' Appends the current version to the query string, so each release opens its own tagged
        ' address.
        System.Diagnostics.Process.Start("http://retail-app.example/?ref=brilalin-" & Application.ProductVersion)
    End Sub
End Class
