Namespace My.Resources

    ''' <summary>
    '''   A strongly-typed resource class, for looking up the images in Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("BRILALIN.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), Global.System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property backup() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("backup")
            End Get
        End Property

        Friend ReadOnly Property FalseIcon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("FalseIcon")
            End Get
        End Property

        Friend ReadOnly Property fileupload() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("fileupload")
            End Get
        End Property

        Friend ReadOnly Property locked() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("locked")
            End Get
        End Property

        Friend ReadOnly Property MyDocuments2() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("MyDocuments2")
            End Get
        End Property

        Friend ReadOnly Property OkIcon() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("OkIcon")
            End Get
        End Property

        Friend ReadOnly Property tenteneOK3() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("tenteneOK3")
            End Get
        End Property

        Friend ReadOnly Property welvonexLogo() As Global.System.Drawing.Bitmap
            Get
                Return GetBitmap("welvonexLogo")
            End Get
        End Property
    End Module
End Namespace
