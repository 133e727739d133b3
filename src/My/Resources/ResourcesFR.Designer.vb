Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class ResourcesFR
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Outils_enregistrement_soft.ResourcesFR", GetType(ResourcesFR).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property _String() As String
            Get
                Return ResourceManager.GetString("String", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Button_copier() As String
            Get
                Return ResourceManager.GetString("Button_copier", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Button_copier_code() As String
            Get
                Return ResourceManager.GetString("Button_copier_code", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Button_envoyer() As String
            Get
                Return ResourceManager.GetString("Button_envoyer", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Button_fichier() As String
            Get
                Return ResourceManager.GetString("Button_fichier", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Button_quit() As String
            Get
                Return ResourceManager.GetString("Button_quit", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_adresse() As String
            Get
                Return ResourceManager.GetString("Label_adresse", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_email() As String
            Get
                Return ResourceManager.GetString("Label_email", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_Info_AideEnvoi() As String
            Get
                Return ResourceManager.GetString("Label_Info_AideEnvoi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_Info_poppup() As String
            Get
                Return ResourceManager.GetString("Label_Info_poppup", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_mobile() As String
            Get
                Return ResourceManager.GetString("Label_mobile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_nom() As String
            Get
                Return ResourceManager.GetString("Label_nom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_pays() As String
            Get
                Return ResourceManager.GetString("Label_pays", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_prenom() As String
            Get
                Return ResourceManager.GetString("Label_prenom", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_profession() As String
            Get
                Return ResourceManager.GetString("Label_profession", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_remarque() As String
            Get
                Return ResourceManager.GetString("Label_remarque", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_societe() As String
            Get
                Return ResourceManager.GetString("Label_societe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Label_telephone() As String
            Get
                Return ResourceManager.GetString("Label_telephone", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message1() As String
            Get
                Return ResourceManager.GetString("Message1", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message10() As String
            Get
                Return ResourceManager.GetString("Message10", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message11() As String
            Get
                Return ResourceManager.GetString("Message11", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message12() As String
            Get
                Return ResourceManager.GetString("Message12", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message13() As String
            Get
                Return ResourceManager.GetString("Message13", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message14() As String
            Get
                Return ResourceManager.GetString("Message14", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message15() As String
            Get
                Return ResourceManager.GetString("Message15", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message2() As String
            Get
                Return ResourceManager.GetString("Message2", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message3() As String
            Get
                Return ResourceManager.GetString("Message3", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message4() As String
            Get
                Return ResourceManager.GetString("Message4", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message5() As String
            Get
                Return ResourceManager.GetString("Message5", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message6() As String
            Get
                Return ResourceManager.GetString("Message6", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message7() As String
            Get
                Return ResourceManager.GetString("Message7", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message8() As String
            Get
                Return ResourceManager.GetString("Message8", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Message9() As String
            Get
                Return ResourceManager.GetString("Message9", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TitreForm() As String
            Get
                Return ResourceManager.GetString("TitreForm", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TitreFormAideEnvoi() As String
            Get
                Return ResourceManager.GetString("TitreFormAideEnvoi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TitreFormPoppup() As String
            Get
                Return ResourceManager.GetString("TitreFormPoppup", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
