Namespace My.Resources

    ''' <summary>Strongly typed access to the module's resources (as the resource designer writes it).</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("extGarcon.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ButtonAdresse() As String
            Get
                Return ResourceManager.GetString("ButtonAdresse", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonAnniversaire() As String
            Get
                Return ResourceManager.GetString("ButtonAnniversaire", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonArticles() As String
            Get
                Return ResourceManager.GetString("ButtonArticles", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonCP() As String
            Get
                Return ResourceManager.GetString("ButtonCP", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonCreation() As String
            Get
                Return ResourceManager.GetString("ButtonCreation", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonDernierAchat() As String
            Get
                Return ResourceManager.GetString("ButtonDernierAchat", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonEmail() As String
            Get
                Return ResourceManager.GetString("ButtonEmail", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonIntit() As String
            Get
                Return ResourceManager.GetString("ButtonIntit", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonMag() As String
            Get
                Return ResourceManager.GetString("ButtonMag", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonMobile() As String
            Get
                Return ResourceManager.GetString("ButtonMobile", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonModification() As String
            Get
                Return ResourceManager.GetString("ButtonModification", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonMontant() As String
            Get
                Return ResourceManager.GetString("ButtonMontant", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonNClient() As String
            Get
                Return ResourceManager.GetString("ButtonNClient", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonNom() As String
            Get
                Return ResourceManager.GetString("ButtonNom", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonNum() As String
            Get
                Return ResourceManager.GetString("ButtonNum", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonObs() As String
            Get
                Return ResourceManager.GetString("ButtonObs", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonPassages() As String
            Get
                Return ResourceManager.GetString("ButtonPassages", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonPrenom() As String
            Get
                Return ResourceManager.GetString("ButtonPrenom", Culture)
            End Get
        End Property

        Friend ReadOnly Property ButtonVille() As String
            Get
                Return ResourceManager.GetString("ButtonVille", Culture)
            End Get
        End Property

        Friend ReadOnly Property TitleCartesDeFidelite() As String
            Get
                Return ResourceManager.GetString("TitleCartesDeFidelite", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtAvecUnNumeroDeMobile() As String
            Get
                Return ResourceManager.GetString("TxtAvecUnNumeroDeMobile", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtAyantUnEmail() As String
            Get
                Return ResourceManager.GetString("TxtAyantUnEmail", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtFormatAnniversaireDu0Au1() As String
            Get
                Return ResourceManager.GetString("TxtFormatAnniversaireDu0Au1", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtFormatCartes() As String
            Get
                Return ResourceManager.GetString("TxtFormatCartes", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtFormatCartesDeFidelitesOntEteAjouteesALaListeDImpressionDe() As String
            Get
                Return ResourceManager.GetString("TxtFormatCartesDeFidelitesOntEteAjouteesALaListeDImpressionDe", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtFormatEntreLe0EtLe1() As String
            Get
                Return ResourceManager.GetString("TxtFormatEntreLe0EtLe1", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtIntitule() As String
            Get
                Return ResourceManager.GetString("TxtIntitule", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtSansEmail() As String
            Get
                Return ResourceManager.GetString("TxtSansEmail", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtSansNumeroDeMobile() As String
            Get
                Return ResourceManager.GetString("TxtSansNumeroDeMobile", Culture)
            End Get
        End Property

        Friend ReadOnly Property TxtModuleAJour() As String
            Get
                Return ResourceManager.GetString("TxtModuleAJour", Culture)
            End Get
        End Property

        Friend ReadOnly Property GarconUpdate() As String
            Get
                Return ResourceManager.GetString("GarconUpdate", Culture)
            End Get
        End Property

        Friend ReadOnly Property FidelRechEtend_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FidelRechEtend_16", Culture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FidelRechEtend_32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FidelRechEtend_32", Culture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fidel_16() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fidel_16", Culture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property update_32() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("update_32", Culture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module
End Namespace
