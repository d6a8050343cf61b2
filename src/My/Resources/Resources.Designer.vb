Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Public Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EasyLoginSaver.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente eseguendo il mapping
        '''  di tutte le ricerche di risorse utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Public ReadOnly Property ArchiveELS() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("ArchiveELS", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_DE() As String
            Get
                Return ResourceManager.GetString("Avviso_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_EN() As String
            Get
                Return ResourceManager.GetString("Avviso_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_ES() As String
            Get
                Return ResourceManager.GetString("Avviso_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_FR() As String
            Get
                Return ResourceManager.GetString("Avviso_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_IT() As String
            Get
                Return ResourceManager.GetString("Avviso_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Avviso_PT() As String
            Get
                Return ResourceManager.GetString("Avviso_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_DE() As String
            Get
                Return ResourceManager.GetString("Code_c_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_EN() As String
            Get
                Return ResourceManager.GetString("Code_c_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_ES() As String
            Get
                Return ResourceManager.GetString("Code_c_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_FR() As String
            Get
                Return ResourceManager.GetString("Code_c_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_IT() As String
            Get
                Return ResourceManager.GetString("Code_c_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_c_PT() As String
            Get
                Return ResourceManager.GetString("Code_c_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_DE() As String
            Get
                Return ResourceManager.GetString("Code_p_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_EN() As String
            Get
                Return ResourceManager.GetString("Code_p_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_ES() As String
            Get
                Return ResourceManager.GetString("Code_p_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_FR() As String
            Get
                Return ResourceManager.GetString("Code_p_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_IT() As String
            Get
                Return ResourceManager.GetString("Code_p_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Code_p_PT() As String
            Get
                Return ResourceManager.GetString("Code_p_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_DE() As String
            Get
                Return ResourceManager.GetString("Contratto_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_EN() As String
            Get
                Return ResourceManager.GetString("Contratto_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_ES() As String
            Get
                Return ResourceManager.GetString("Contratto_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_FR() As String
            Get
                Return ResourceManager.GetString("Contratto_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_IT() As String
            Get
                Return ResourceManager.GetString("Contratto_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Contratto_PT() As String
            Get
                Return ResourceManager.GetString("Contratto_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_DE() As String
            Get
                Return ResourceManager.GetString("Donate_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_EN() As String
            Get
                Return ResourceManager.GetString("Donate_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_ES() As String
            Get
                Return ResourceManager.GetString("Donate_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_FR() As String
            Get
                Return ResourceManager.GetString("Donate_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_IT() As String
            Get
                Return ResourceManager.GetString("Donate_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Donate_PT() As String
            Get
                Return ResourceManager.GetString("Donate_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_DE() As String
            Get
                Return ResourceManager.GetString("Import1_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_EN() As String
            Get
                Return ResourceManager.GetString("Import1_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_ES() As String
            Get
                Return ResourceManager.GetString("Import1_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_FR() As String
            Get
                Return ResourceManager.GetString("Import1_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_IT() As String
            Get
                Return ResourceManager.GetString("Import1_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import1_PT() As String
            Get
                Return ResourceManager.GetString("Import1_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_DE() As String
            Get
                Return ResourceManager.GetString("Import2_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_EN() As String
            Get
                Return ResourceManager.GetString("Import2_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_ES() As String
            Get
                Return ResourceManager.GetString("Import2_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_FR() As String
            Get
                Return ResourceManager.GetString("Import2_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_IT() As String
            Get
                Return ResourceManager.GetString("Import2_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import2_PT() As String
            Get
                Return ResourceManager.GetString("Import2_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_DE() As String
            Get
                Return ResourceManager.GetString("Import3_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_EN() As String
            Get
                Return ResourceManager.GetString("Import3_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_ES() As String
            Get
                Return ResourceManager.GetString("Import3_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_FR() As String
            Get
                Return ResourceManager.GetString("Import3_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_IT() As String
            Get
                Return ResourceManager.GetString("Import3_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property Import3_PT() As String
            Get
                Return ResourceManager.GetString("Import3_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_DE() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_EN() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_ES() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_FR() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_IT() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt1_PT() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt1_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_DE() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_EN() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_ES() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_FR() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_IT() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxPrompt2_PT() As String
            Get
                Return ResourceManager.GetString("InputBoxPrompt2_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_DE() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_EN() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_ES() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_FR() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_IT() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText1_PT() As String
            Get
                Return ResourceManager.GetString("InputBoxText1_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_DE() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_EN() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_ES() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_FR() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_IT() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property InputBoxText2_PT() As String
            Get
                Return ResourceManager.GetString("InputBoxText2_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_DE() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_EN() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_ES() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_FR() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_IT() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxPrompt_PT() As String
            Get
                Return ResourceManager.GetString("MsgBoxPrompt_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_DE() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_EN() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_ES() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_FR() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_IT() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxREG_KEY_PT() As String
            Get
                Return ResourceManager.GetString("MsgBoxREG_KEY_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_DE() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_EN() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_ES() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_FR() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_IT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText1_PT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText1_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_DE() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_EN() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_ES() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_FR() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_IT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText2_PT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText2_PT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_DE() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_DE", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_EN() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_EN", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_ES() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_ES", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_FR() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_FR", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_IT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_IT", resourceCulture)
            End Get
        End Property
        
        Public ReadOnly Property MsgBoxText3_PT() As String
            Get
                Return ResourceManager.GetString("MsgBoxText3_PT", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
