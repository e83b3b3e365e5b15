Namespace My.Resources

    ''' <summary>
    ''' The strongly typed resources of rscCRM印刷プレビュー.resx (as the resource generator writes them).
    ''' </summary>
    Friend Class rscCRM印刷プレビュー

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PELNOTRA.CRM.ActiveReports.rscCRM印刷プレビュー", GetType(rscCRM印刷プレビュー).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Shared ReadOnly Property icon_close() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("icon_close"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
