Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class Resource1

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Blizky_vychod.Resource1", GetType(Resource1).Assembly)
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
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property _00_Sahara() As String
            Get
                Return ResourceManager.GetString("_00_Sahara", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _01_Maroko() As String
            Get
                Return ResourceManager.GetString("_01_Maroko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _02_Mauritanie() As String
            Get
                Return ResourceManager.GetString("_02_Mauritanie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _03_Alzirsko() As String
            Get
                Return ResourceManager.GetString("_03_Alzirsko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _04_Tunisko() As String
            Get
                Return ResourceManager.GetString("_04_Tunisko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _05_Libye() As String
            Get
                Return ResourceManager.GetString("_05_Libye", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _06_Egypt() As String
            Get
                Return ResourceManager.GetString("_06_Egypt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _07_Sudan() As String
            Get
                Return ResourceManager.GetString("_07_Sudan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _08_JizniSudan() As String
            Get
                Return ResourceManager.GetString("_08_JizniSudan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _09_Jemen() As String
            Get
                Return ResourceManager.GetString("_09_Jemen", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _10_SA() As String
            Get
                Return ResourceManager.GetString("_10_SA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _11_SAE() As String
            Get
                Return ResourceManager.GetString("_11_SAE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _12_Katar() As String
            Get
                Return ResourceManager.GetString("_12_Katar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _13_Bahrajn() As String
            Get
                Return ResourceManager.GetString("_13_Bahrajn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _14_Kuvajt() As String
            Get
                Return ResourceManager.GetString("_14_Kuvajt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _15_Izrael() As String
            Get
                Return ResourceManager.GetString("_15_Izrael", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _16_Libanon() As String
            Get
                Return ResourceManager.GetString("_16_Libanon", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _17_Jordansko() As String
            Get
                Return ResourceManager.GetString("_17_Jordansko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _18_Syrie() As String
            Get
                Return ResourceManager.GetString("_18_Syrie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _19_Irak() As String
            Get
                Return ResourceManager.GetString("_19_Irak", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _20_Turecko() As String
            Get
                Return ResourceManager.GetString("_20_Turecko", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _21_Iran() As String
            Get
                Return ResourceManager.GetString("_21_Iran", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _22_Afghanistan() As String
            Get
                Return ResourceManager.GetString("_22_Afghanistan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _23_Kypr() As String
            Get
                Return ResourceManager.GetString("_23_Kypr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _24_Oman() As String
            Get
                Return ResourceManager.GetString("_24_Oman", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Afghanistan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Afghanistan", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property afghanistan50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("afghanistan50", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Bahrajn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bahrajn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Base_design_back() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Base_design_back", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Berber() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Berber", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_help_MO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_help_MO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_hospodarstvi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_hospodarstvi", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_konflikty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_konflikty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_obyvatelstvo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_obyvatelstvo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_priroda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_priroda", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_staty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_staty", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_test() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_test", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Button_test_MO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Button_test_MO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Chime_Down() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Chime_Down", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Chime_Up() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Chime_Up", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property drill_rig() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("drill_rig", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Egypt_sat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Egypt_sat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Form1_design_help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Form1_design_help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property FormStatyMap_design() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FormStatyMap_design", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property FormStatyMapTest_design() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FormStatyMapTest_design", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property FormTest() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FormTest", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property FormZdroje_design() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("FormZdroje_design", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_00() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_00", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_01() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_02() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_03() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_04() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Hospodarstvi_05() As String
            Get
                Return ResourceManager.GetString("Hospodarstvi_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IzPa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IzPa", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Konflikty_00() As String
            Get
                Return ResourceManager.GetString("Konflikty_00", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Konflikty_01() As String
            Get
                Return ResourceManager.GetString("Konflikty_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Konflikty_02() As String
            Get
                Return ResourceManager.GetString("Konflikty_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property lawren2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lawren2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property londyn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("londyn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Mrtve_more_01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Mrtve_more_01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Obyvatelstvo_00() As String
            Get
                Return ResourceManager.GetString("Obyvatelstvo_00", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Obyvatelstvo_01() As String
            Get
                Return ResourceManager.GetString("Obyvatelstvo_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Obyvatelstvo_02() As String
            Get
                Return ResourceManager.GetString("Obyvatelstvo_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Obyvatelstvo_03() As String
            Get
                Return ResourceManager.GetString("Obyvatelstvo_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Obyvatelstvo_04() As String
            Get
                Return ResourceManager.GetString("Obyvatelstvo_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OPEC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OPEC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property opiumpoppy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("opiumpoppy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property pamukkale11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pamukkale11", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property petra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("petra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property placeholder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("placeholder", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_00() As String
            Get
                Return ResourceManager.GetString("Priroda_00", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_01() As String
            Get
                Return ResourceManager.GetString("Priroda_01", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_01_obr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Priroda_01_obr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_02() As String
            Get
                Return ResourceManager.GetString("Priroda_02", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_02_vyskyt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Priroda_02_vyskyt", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_03() As String
            Get
                Return ResourceManager.GetString("Priroda_03", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_04() As String
            Get
                Return ResourceManager.GetString("Priroda_04", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_05() As String
            Get
                Return ResourceManager.GetString("Priroda_05", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Priroda_design() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Priroda_design", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property quran_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quran_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Rijad() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rijad", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property RTF_zdroje() As String
            Get
                Return ResourceManager.GetString("RTF_zdroje", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Saudi_Arabia_Topo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Saudi_Arabia_Topo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Teherán() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Teherán", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property TestStatistika_design() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TestStatistika_design", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property turkyne() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turkyne", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend Shared ReadOnly Property Znicene_domy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Znicene_domy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
