Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Klasa zasobow o ograniczonym zakresie, sluzaca miedzy innymi do wyszukiwania zlokalizowanych zasobow.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Zwraca buforowana instancje ResourceManager uzywana przez te klase.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("LCD.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Przesłania właściwość CurrentUICulture bieżącego wątku dla wszystkich
        '''  przypadków przydziału zasobów przy użyciu tej klasy zasobów o ograniczonym zakresie.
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

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1cg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1cg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2cg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2cg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _run() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_run", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _s_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_s_l", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _s_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_s_r", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Balloon() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Balloon", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cgrom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cgrom", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cgrom_no() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cgrom_no", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property code() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("code", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property D_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("D_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d_l", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property d_p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("d_p", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property data() As String
            Get
                Return ResourceManager.GetString("data", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property defines() As String
            Get
                Return ResourceManager.GetString("defines", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property delay() As String
            Get
                Return ResourceManager.GetString("delay", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property demo() As String
            Get
                Return ResourceManager.GetString("demo", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property demo_() As String
            Get
                Return ResourceManager.GetString("demo_", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dodaj1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dodaj1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property frequency() As String
            Get
                Return ResourceManager.GetString("frequency", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property G_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("G_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property g_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("g_l", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property g_p() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("g_p", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property HD44780() As String
            Get
                Return ResourceManager.GetString("HD44780", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany ciąg.
        '''</summary>
        Friend ReadOnly Property head() As String
            Get
                Return ResourceManager.GetString("head", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Byte[].
        '''</summary>
        Friend ReadOnly Property ki() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ki", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property L_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("L_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property look() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("look", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lustro_h24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lustro_h24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lustro_v24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lustro_v24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property m_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("m_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property make() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("make", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property matrix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("matrix", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mg_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mg_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mg_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mg_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mg0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mg0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mg1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mg1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ml_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ml_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ml_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ml_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ml0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ml0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ml1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ml1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mp1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property negatyw24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("negatyw24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property no_matrix() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("no_matrix", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property no_save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("no_save", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property nowy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nowy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property odejmij1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("odejmij1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property otwórz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("otwórz", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property P_() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P_", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pix0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pix0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pix1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pix1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property play() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("play", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property play2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("play2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property redo_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("redo_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property redo_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("redo_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Byte[].
        '''</summary>
        Friend ReadOnly Property ROM() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("ROM", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ROM_16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ROM_16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property run() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("run", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property s_l() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("s_l", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property s_r() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("s_r", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save_as() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save_as", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property schema() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schema", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property scr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("scr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property undo_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("undo_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property undo_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("undo_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ustaw24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ustaw24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property windowL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("windowL", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property windowR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("windowR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wLewo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wLewo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property wPrawo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wPrawo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zamiana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zamiana", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Wyszukuje zlokalizowany zasob typu System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zeruj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zeruj", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
