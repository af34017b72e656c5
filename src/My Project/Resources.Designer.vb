Namespace My.Resources

    ''' <summary>
    ''' Strongly typed access to the resources of My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Syvoza.slEtiq.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property EtiqOpt_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EtiqOpt_16"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Question() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Question"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TxtVoulezVousViderLaListeDesEtiquettesAImprimerPourLes() As String
            Get
                Return ResourceManager.GetString("TxtVoulezVousViderLaListeDesEtiquettesAImprimerPourLes")
            End Get
        End Property

    End Module

End Namespace
