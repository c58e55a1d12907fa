Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Obmetor.Common.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property actionEffectuee() As String
            Get
                Return ResourceManager.GetString("actionEffectuee", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property creation() As String
            Get
                Return ResourceManager.GetString("creation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property duplication() As String
            Get
                Return ResourceManager.GetString("duplication", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property effectue() As String
            Get
                Return ResourceManager.GetString("effectue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Entretien() As String
            Get
                Return ResourceManager.GetString("Entretien", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property erreurTechnique() As String
            Get
                Return ResourceManager.GetString("erreurTechnique", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property favoris() As String
            Get
                Return ResourceManager.GetString("favoris", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireCoraux() As String
            Get
                Return ResourceManager.GetString("inventaireCoraux", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireCrustaces() As String
            Get
                Return ResourceManager.GetString("inventaireCrustaces", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireDecoration() As String
            Get
                Return ResourceManager.GetString("inventaireDecoration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireEscargots() As String
            Get
                Return ResourceManager.GetString("inventaireEscargots", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireInvertebres() As String
            Get
                Return ResourceManager.GetString("inventaireInvertebres", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireMateriel() As String
            Get
                Return ResourceManager.GetString("inventaireMateriel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireParametreEau() As String
            Get
                Return ResourceManager.GetString("inventaireParametreEau", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventairePlantes() As String
            Get
                Return ResourceManager.GetString("inventairePlantes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventairePoissons() As String
            Get
                Return ResourceManager.GetString("inventairePoissons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property inventaireProduits() As String
            Get
                Return ResourceManager.GetString("inventaireProduits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property modification() As String
            Get
                Return ResourceManager.GetString("modification", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property nouveautes() As String
            Get
                Return ResourceManager.GetString("nouveautes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property restauration() As String
            Get
                Return ResourceManager.GetString("restauration", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property sauvegarde() As String
            Get
                Return ResourceManager.GetString("sauvegarde", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property selection() As String
            Get
                Return ResourceManager.GetString("selection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property suppression() As String
            Get
                Return ResourceManager.GetString("suppression", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property suppressionMultiple() As String
            Get
                Return ResourceManager.GetString("suppressionMultiple", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property visualisation() As String
            Get
                Return ResourceManager.GetString("visualisation", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
