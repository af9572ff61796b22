Namespace My.Resources

    ''' <summary>
    ''' The program's images, embedded beside this file (My\Resources\*.png). Title.png and
    ''' NET_SWITCH.png are blank placeholders for the missing art.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private Function GetImage(ByVal name As String) As System.Drawing.Bitmap
            Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream(name))
        End Function

        ' スプラッシュ画面の背景
        Friend ReadOnly Property Title() As System.Drawing.Bitmap
            Get
                Return GetImage("Title.png")
            End Get
        End Property

        ' アイコン
        Friend ReadOnly Property NET_SWITCH() As System.Drawing.Bitmap
            Get
                Return GetImage("NET_SWITCH.png")
            End Get
        End Property

    End Module
End Namespace
