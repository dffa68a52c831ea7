Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ORDERFORM.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property _error() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("error", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _Next() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Next", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ADV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ADV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ADV_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ADV_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ADV_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ADV_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Autoscope() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Autoscope", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Autoscope_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Autoscope_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Autoscope_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Autoscope_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Banner_FI() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Banner_FI", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BANNER_MOTODATA_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BANNER_MOTODATA_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BannerMOTOBOX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BannerMOTOBOX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CARMETER() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CARMETER", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CARMETER_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CARMETER_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CARPRO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CARPRO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CARPRO_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CARPRO.big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CARPRO1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CARPRO1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DENTAMLUA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DENTAMLUA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DENTAMLUA_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DENTAMLUA_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DIGITOOLBASIC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIGITOOLBASIC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DIGITOOLBASIC_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIGITOOLBASIC_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DIGITOOLBASIC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DIGITOOLBASIC1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DTDCODE_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DTDCODE_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DTDCODE_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DTDCODE_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EFI_SCAN_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EFI SCAN_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EFI_SCAN_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EFI SCAN_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FIO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FIO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FiOP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FiOP", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FiOP_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FiOP_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FiOP_bigV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FiOP_bigV2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FiOP_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FiOP_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FiOP_smallV2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FiOP_smallV2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GITScan_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GITScan_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GITScan_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GITScan_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GITSCAN2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GITSCAN2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GITSCAN2_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GITSCAN2_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GSCANPRO_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GSCANPRO_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GSCANPRO_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GSCANPRO_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Human() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Human", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Human_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Human_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KeyProgrammer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeyProgrammer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property KeyProgrammer_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("KeyProgrammer_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOPHOC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOPHOC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOPHOC_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOPHOC_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MD_SCANNER_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MD SCANNER_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MD_SCANNER_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MD SCANNER_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MiniInj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MiniInj", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MiniInj_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MiniInj_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MiniInj_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MiniInj_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTOBOX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTOBOX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTOBOX_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTOBOX_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTODATA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTODATA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTODATA_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTODATA_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Motoscan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Motoscan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Motoscan_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Motoscan_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Motoscan_bigE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Motoscan_bigE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Motoscan_smallE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Motoscan_smallE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTOSCAN2_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTOSCAN2_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MOTOSCAN2_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MOTOSCAN2_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property new3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ODTOOL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ODTOOL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ODTOOL_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ODTOOL_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ODTOOL_big1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ODTOOL_big1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ODTOOL_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ODTOOL_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P_Tester() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P-Tester", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property P_Tester_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P-Tester_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property paypal__() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("paypal..", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PIAGIOO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIAGIOO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PIAGIOO_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIAGIOO_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PIAGIOO_big1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIAGIOO_big1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PIAGIOO_big2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIAGIOO_big2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PIAGIOO_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PIAGIOO_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PINCODE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PINCODE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PINCODE_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PINCODE_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property steering_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steering_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property steering_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steering_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Text() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Text", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TRANH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRANH", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TRANH_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRANH_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TRANH1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRANH1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VE", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VETrainner_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VETrainner_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WAIT_E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WAIT_E", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WAIT_V() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WAIT_V", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WAIT_V1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WAIT_V1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WAIT_V2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WAIT_V2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XUCRUAKIMPHUN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XUCRUAKIMPHUN", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XUCRUAKIMPHUN_big() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XUCRUAKIMPHUN_big", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property XUCRUAKIMPHUN_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("XUCRUAKIMPHUN_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
