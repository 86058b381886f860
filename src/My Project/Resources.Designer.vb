Namespace My.Resources
    ''' <summary>The program's own resources (My Project/Resources.resx).</summary>
    Friend Module Resources
        Private ReadOnly manager As New Global.System.Resources.ResourceManager("Gold_RemindBoard.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property kopie_pink() As Global.System.Drawing.Bitmap
            Get
                Return CType(manager.GetObject("kopie_pink"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
