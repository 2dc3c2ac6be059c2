Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("TellaVan.Resources", GetType(Resources).Assembly)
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
        
        Friend ReadOnly Property AWSSDK_CognitoIdentityProvider() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AWSSDK_CognitoIdentityProvider", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property AWSSDK_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AWSSDK_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property AWSSDK_Lambda() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("AWSSDK_Lambda", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property bsd_database_updates() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("bsd_database_updates", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property ZALVITROLicenseManagement() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ZALVITROLicenseManagement", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_BonusSkins_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_BonusSkins_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Charts_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Charts_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_CodeParser_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_CodeParser_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Data_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Data_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_DataAccess_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_DataAccess_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_DataAccess_v19_2_UI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_DataAccess_v19_2_UI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Diagram_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Diagram_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_ExpressApp_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_ExpressApp_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_ExpressApp_Win_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_ExpressApp_Win_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Images_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Images_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Office_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Office_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Pdf_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Pdf_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Persistent_Base_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Persistent_Base_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_PivotGrid_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_PivotGrid_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Printing_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Printing_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_RichEdit_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_RichEdit_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_RichEdit_v19_2_Export() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_RichEdit_v19_2_Export", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Sparkline_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Sparkline_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Spreadsheet_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Spreadsheet_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Utils_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Utils_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Utils_v19_2_UI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Utils_v19_2_UI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Web_ASPxThemes_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Web_ASPxThemes_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Web_Resources_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Web_Resources_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Web_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Web_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_Xpo_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_Xpo_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraBars_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraBars_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraCharts_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraCharts_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraCharts_v19_2_Extensions() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraCharts_v19_2_Extensions", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraCharts_v19_2_UI() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraCharts_v19_2_UI", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraCharts_v19_2_Web() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraCharts_v19_2_Web", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraCharts_v19_2_Wizard() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraCharts_v19_2_Wizard", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraDiagram_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraDiagram_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraEditors_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraEditors_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraGauges_v19_2_Core() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraGauges_v19_2_Core", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraGrid_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraGrid_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraLayout_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraLayout_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraNavBar_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraNavBar_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraPrinting_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraPrinting_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraReports_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraReports_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraRichEdit_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraRichEdit_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraSpreadsheet_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraSpreadsheet_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraTreeList_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraTreeList_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraVerticalGrid_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraVerticalGrid_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property DevExpress_XtraWizard_v19_2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("DevExpress_XtraWizard_v19_2", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Interop_ADOX() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Interop_ADOX", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Newtonsoft_Json() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Newtonsoft_Json", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property RestSharp() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("RestSharp", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property Skyline() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Skyline", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        Friend ReadOnly Property SkylineIcon() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("SkylineIcon", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        Friend ReadOnly Property skylinelogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("skylinelogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
