Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=BELVIBEX;User ID=belvibex;Password=belvibex;Encrypt=False")>  _
        Public ReadOnly Property BELVIBEXConnectionString() As String
            Get
                Return CType(Me("BELVIBEXConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8733/belvibex_sessions")>  _
        Public ReadOnly Property belviBex_ma_belvibex_www_belvibex_sessions() As String
            Get
                Return CType(Me("belviBex_ma_belvibex_www_belvibex_sessions"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property belvibex_connexion_a_go() As Boolean
            Get
                Return CType(Me("belvibex_connexion_a_go"),Boolean)
            End Get
            Set
                Me("belvibex_connexion_a_go") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property belvibex_connexion_v_go() As Boolean
            Get
                Return CType(Me("belvibex_connexion_v_go"),Boolean)
            End Get
            Set
                Me("belvibex_connexion_v_go") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIR_DPNS_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DPNS_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DPNS_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIR_DPNS_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DPNS_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DPNS_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIR_DRASRF_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DRASRF_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DRASRF_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIR_DRASRF_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DRASRF_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DRASRF_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIR_DTS_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DTS_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DTS_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIR_DTS_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_DTS_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_DTS_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIR_RASRF_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_RASRF_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_RASRF_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIR_RASRF_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIR_RASRF_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIR_RASRF_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_DPAPSA_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DPAPSA_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DPAPSA_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DPAPSA_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_DPPRF_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DPPRF_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DPPRF_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_DPPRF_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DPPRF_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DPPRF_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_DRVPNR_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DRVPNR_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DRVPNR_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DRVPNR_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_DRVT_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DRVT_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DRVT_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_DRVT_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_DRVT_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_DRVT_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_ETATVENTES_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_ETATVENTES_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_ETATVENTES_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_ETATVENTES_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLIS_LFMN_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_LFMN_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_LFMN_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLIS_LFMN_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLIS_LFMN_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLIS_LFMN_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPLTVA_RELDED_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLTVA_RELDED_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLTVA_RELDED_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPLTVA_RELDED_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPLTVA_RELDED_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPLTVA_RELDED_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BELVIBEX_SIMPL_CONNECT_Licence() As String
            Get
                Return CType(Me("BELVIBEX_SIMPL_CONNECT_Licence"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPL_CONNECT_Licence") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BELVIBEX_SIMPL_CONNECT_Licence_nungs() As String
            Get
                Return CType(Me("BELVIBEX_SIMPL_CONNECT_Licence_nungs"),String)
            End Get
            Set
                Me("BELVIBEX_SIMPL_CONNECT_Licence_nungs") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Attestation_Connect_In() As String
            Get
                Return CType(Me("DGI_Simpl_Attestation_Connect_In"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Attestation_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Attestation_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_CompteFiscal_Connect_In() As String
            Get
                Return CType(Me("DGI_Simpl_CompteFiscal_Connect_In"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_CompteFiscal_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_CompteFiscal_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Ir_Connect_In() As String
            Get
                Return CType(Me("DGI_Simpl_Ir_Connect_In"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Ir_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Ir_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Is_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Is_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://r-entreprise.tax.gov.ma/rechercheentreprise/")>  _
        Public ReadOnly Property DGI_Simpl_RechercheEntreprise() As String
            Get
                Return CType(Me("DGI_Simpl_RechercheEntreprise"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Reclamation_Connect_In() As String
            Get
                Return CType(Me("DGI_Simpl_Reclamation_Connect_In"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Reclamation_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Reclamation_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Timbre_Connect_In() As String
            Get
                Return CType(Me("DGI_Simpl_Timbre_Connect_In"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Timbre_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Timbre_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Tva_Connect_Out() As String
            Get
                Return CType(Me("DGI_Simpl_Tva_Connect_Out"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://portail.tax.gov.ma/wps/portal/DGI/Teleservices")>  _
        Public ReadOnly Property DGI_Simpl_Tva_Connect_Out2() As String
            Get
                Return CType(Me("DGI_Simpl_Tva_Connect_Out2"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.belviBex.My.MySettings
            Get
                Return Global.belviBex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
