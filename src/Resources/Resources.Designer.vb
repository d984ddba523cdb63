Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Тестування.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property A() As String
            Get
                Return ResourceManager.GetString("A", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ADK() As String
            Get
                Return ResourceManager.GetString("ADK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ADP() As String
            Get
                Return ResourceManager.GetString("ADP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ADR() As String
            Get
                Return ResourceManager.GetString("ADR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ADS() As String
            Get
                Return ResourceManager.GetString("ADS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AKD() As String
            Get
                Return ResourceManager.GetString("AKD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AKP() As String
            Get
                Return ResourceManager.GetString("AKP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AKR() As String
            Get
                Return ResourceManager.GetString("AKR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AKS() As String
            Get
                Return ResourceManager.GetString("AKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AP() As String
            Get
                Return ResourceManager.GetString("AP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property APD() As String
            Get
                Return ResourceManager.GetString("APD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property APK() As String
            Get
                Return ResourceManager.GetString("APK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property APR() As String
            Get
                Return ResourceManager.GetString("APR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property APS() As String
            Get
                Return ResourceManager.GetString("APS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ARD() As String
            Get
                Return ResourceManager.GetString("ARD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ARK() As String
            Get
                Return ResourceManager.GetString("ARK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ARP() As String
            Get
                Return ResourceManager.GetString("ARP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ARS() As String
            Get
                Return ResourceManager.GetString("ARS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ASD() As String
            Get
                Return ResourceManager.GetString("ASD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ASK() As String
            Get
                Return ResourceManager.GetString("ASK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ASP() As String
            Get
                Return ResourceManager.GetString("ASP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ASR() As String
            Get
                Return ResourceManager.GetString("ASR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property AV() As String
            Get
                Return ResourceManager.GetString("AV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property D() As String
            Get
                Return ResourceManager.GetString("D", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DAK() As String
            Get
                Return ResourceManager.GetString("DAK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DAP() As String
            Get
                Return ResourceManager.GetString("DAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DAR() As String
            Get
                Return ResourceManager.GetString("DAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DAS() As String
            Get
                Return ResourceManager.GetString("DAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DK() As String
            Get
                Return ResourceManager.GetString("DK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DKA() As String
            Get
                Return ResourceManager.GetString("DKA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DKP() As String
            Get
                Return ResourceManager.GetString("DKP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DKR() As String
            Get
                Return ResourceManager.GetString("DKR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DKS() As String
            Get
                Return ResourceManager.GetString("DKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DPA() As String
            Get
                Return ResourceManager.GetString("DPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DPK() As String
            Get
                Return ResourceManager.GetString("DPK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DPR() As String
            Get
                Return ResourceManager.GetString("DPR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DPS() As String
            Get
                Return ResourceManager.GetString("DPS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRA() As String
            Get
                Return ResourceManager.GetString("DRA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRK() As String
            Get
                Return ResourceManager.GetString("DRK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRP() As String
            Get
                Return ResourceManager.GetString("DRP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DRS() As String
            Get
                Return ResourceManager.GetString("DRS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DS() As String
            Get
                Return ResourceManager.GetString("DS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DSA() As String
            Get
                Return ResourceManager.GetString("DSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DSK() As String
            Get
                Return ResourceManager.GetString("DSK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DSP() As String
            Get
                Return ResourceManager.GetString("DSP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DSR() As String
            Get
                Return ResourceManager.GetString("DSR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DV() As String
            Get
                Return ResourceManager.GetString("DV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property icon1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property K() As String
            Get
                Return ResourceManager.GetString("K", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KAD() As String
            Get
                Return ResourceManager.GetString("KAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KAP() As String
            Get
                Return ResourceManager.GetString("KAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KAR() As String
            Get
                Return ResourceManager.GetString("KAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KAS() As String
            Get
                Return ResourceManager.GetString("KAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KDA() As String
            Get
                Return ResourceManager.GetString("KDA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KDP() As String
            Get
                Return ResourceManager.GetString("KDP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KDR() As String
            Get
                Return ResourceManager.GetString("KDR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KDS() As String
            Get
                Return ResourceManager.GetString("KDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KPA() As String
            Get
                Return ResourceManager.GetString("KPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KPD() As String
            Get
                Return ResourceManager.GetString("KPD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KPR() As String
            Get
                Return ResourceManager.GetString("KPR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KPS() As String
            Get
                Return ResourceManager.GetString("KPS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KSA() As String
            Get
                Return ResourceManager.GetString("KSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KSD() As String
            Get
                Return ResourceManager.GetString("KSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KSP() As String
            Get
                Return ResourceManager.GetString("KSP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KSR() As String
            Get
                Return ResourceManager.GetString("KSR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property KV() As String
            Get
                Return ResourceManager.GetString("KV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property P() As String
            Get
                Return ResourceManager.GetString("P", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PAD() As String
            Get
                Return ResourceManager.GetString("PAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PAK() As String
            Get
                Return ResourceManager.GetString("PAK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PAR() As String
            Get
                Return ResourceManager.GetString("PAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PAS() As String
            Get
                Return ResourceManager.GetString("PAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PDA() As String
            Get
                Return ResourceManager.GetString("PDA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PDK() As String
            Get
                Return ResourceManager.GetString("PDK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PDR() As String
            Get
                Return ResourceManager.GetString("PDR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PDS() As String
            Get
                Return ResourceManager.GetString("PDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PKA() As String
            Get
                Return ResourceManager.GetString("PKA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PKD() As String
            Get
                Return ResourceManager.GetString("PKD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PKR() As String
            Get
                Return ResourceManager.GetString("PKR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PKS() As String
            Get
                Return ResourceManager.GetString("PKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PRA() As String
            Get
                Return ResourceManager.GetString("PRA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PRD() As String
            Get
                Return ResourceManager.GetString("PRD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PRK() As String
            Get
                Return ResourceManager.GetString("PRK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PRS() As String
            Get
                Return ResourceManager.GetString("PRS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PSA() As String
            Get
                Return ResourceManager.GetString("PSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PSD() As String
            Get
                Return ResourceManager.GetString("PSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PSK() As String
            Get
                Return ResourceManager.GetString("PSK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PSR() As String
            Get
                Return ResourceManager.GetString("PSR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property PV() As String
            Get
                Return ResourceManager.GetString("PV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property R() As String
            Get
                Return ResourceManager.GetString("R", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RA() As String
            Get
                Return ResourceManager.GetString("RA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RAD() As String
            Get
                Return ResourceManager.GetString("RAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RAK() As String
            Get
                Return ResourceManager.GetString("RAK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RAP() As String
            Get
                Return ResourceManager.GetString("RAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RAS() As String
            Get
                Return ResourceManager.GetString("RAS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RDA() As String
            Get
                Return ResourceManager.GetString("RDA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RDK() As String
            Get
                Return ResourceManager.GetString("RDK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RDP() As String
            Get
                Return ResourceManager.GetString("RDP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RDS() As String
            Get
                Return ResourceManager.GetString("RDS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RKA() As String
            Get
                Return ResourceManager.GetString("RKA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RKD() As String
            Get
                Return ResourceManager.GetString("RKD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RKP() As String
            Get
                Return ResourceManager.GetString("RKP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RKS() As String
            Get
                Return ResourceManager.GetString("RKS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RP() As String
            Get
                Return ResourceManager.GetString("RP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RPA() As String
            Get
                Return ResourceManager.GetString("RPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RPD() As String
            Get
                Return ResourceManager.GetString("RPD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RPK() As String
            Get
                Return ResourceManager.GetString("RPK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RPS() As String
            Get
                Return ResourceManager.GetString("RPS", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RSA() As String
            Get
                Return ResourceManager.GetString("RSA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RSD() As String
            Get
                Return ResourceManager.GetString("RSD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RSK() As String
            Get
                Return ResourceManager.GetString("RSK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RSP() As String
            Get
                Return ResourceManager.GetString("RSP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property RV() As String
            Get
                Return ResourceManager.GetString("RV", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property S() As String
            Get
                Return ResourceManager.GetString("S", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SAD() As String
            Get
                Return ResourceManager.GetString("SAD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SAK() As String
            Get
                Return ResourceManager.GetString("SAK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SAP() As String
            Get
                Return ResourceManager.GetString("SAP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SAR() As String
            Get
                Return ResourceManager.GetString("SAR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDA() As String
            Get
                Return ResourceManager.GetString("SDA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDK() As String
            Get
                Return ResourceManager.GetString("SDK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDP() As String
            Get
                Return ResourceManager.GetString("SDP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SDR() As String
            Get
                Return ResourceManager.GetString("SDR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SK() As String
            Get
                Return ResourceManager.GetString("SK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SKA() As String
            Get
                Return ResourceManager.GetString("SKA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SKD() As String
            Get
                Return ResourceManager.GetString("SKD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SKP() As String
            Get
                Return ResourceManager.GetString("SKP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SKR() As String
            Get
                Return ResourceManager.GetString("SKR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SPA() As String
            Get
                Return ResourceManager.GetString("SPA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SPD() As String
            Get
                Return ResourceManager.GetString("SPD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SPK() As String
            Get
                Return ResourceManager.GetString("SPK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SPR() As String
            Get
                Return ResourceManager.GetString("SPR", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SRA() As String
            Get
                Return ResourceManager.GetString("SRA", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SRD() As String
            Get
                Return ResourceManager.GetString("SRD", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SRK() As String
            Get
                Return ResourceManager.GetString("SRK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SRP() As String
            Get
                Return ResourceManager.GetString("SRP", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property SV() As String
            Get
                Return ResourceManager.GetString("SV", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
