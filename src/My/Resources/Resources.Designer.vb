Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("DALNELOR.Resources", GetType(Resources).Assembly)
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
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property ACx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ACx", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Errmsg001() As String
            Get
                Return ResourceManager.GetString("Errmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GrbStepmsg001() As String
            Get
                Return ResourceManager.GetString("GrbStepmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GrbStepmsg002() As String
            Get
                Return ResourceManager.GetString("GrbStepmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg001() As String
            Get
                Return ResourceManager.GetString("Mailmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg002() As String
            Get
                Return ResourceManager.GetString("Mailmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg003() As String
            Get
                Return ResourceManager.GetString("Mailmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg004() As String
            Get
                Return ResourceManager.GetString("Mailmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg005() As String
            Get
                Return ResourceManager.GetString("Mailmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg006() As String
            Get
                Return ResourceManager.GetString("Mailmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg007() As String
            Get
                Return ResourceManager.GetString("Mailmsg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg008() As String
            Get
                Return ResourceManager.GetString("Mailmsg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg009() As String
            Get
                Return ResourceManager.GetString("Mailmsg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg010() As String
            Get
                Return ResourceManager.GetString("Mailmsg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg011() As String
            Get
                Return ResourceManager.GetString("Mailmsg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg012() As String
            Get
                Return ResourceManager.GetString("Mailmsg012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg013() As String
            Get
                Return ResourceManager.GetString("Mailmsg013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg014() As String
            Get
                Return ResourceManager.GetString("Mailmsg014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg015() As String
            Get
                Return ResourceManager.GetString("Mailmsg015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg016() As String
            Get
                Return ResourceManager.GetString("Mailmsg016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg017() As String
            Get
                Return ResourceManager.GetString("Mailmsg017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg018() As String
            Get
                Return ResourceManager.GetString("Mailmsg018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg019() As String
            Get
                Return ResourceManager.GetString("Mailmsg019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg020() As String
            Get
                Return ResourceManager.GetString("Mailmsg020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg021() As String
            Get
                Return ResourceManager.GetString("Mailmsg021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg022() As String
            Get
                Return ResourceManager.GetString("Mailmsg022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg023() As String
            Get
                Return ResourceManager.GetString("Mailmsg023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg024() As String
            Get
                Return ResourceManager.GetString("Mailmsg024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg025() As String
            Get
                Return ResourceManager.GetString("Mailmsg025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg026() As String
            Get
                Return ResourceManager.GetString("Mailmsg026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg027() As String
            Get
                Return ResourceManager.GetString("Mailmsg027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg028() As String
            Get
                Return ResourceManager.GetString("Mailmsg028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg029() As String
            Get
                Return ResourceManager.GetString("Mailmsg029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg030() As String
            Get
                Return ResourceManager.GetString("Mailmsg030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg031() As String
            Get
                Return ResourceManager.GetString("Mailmsg031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg032() As String
            Get
                Return ResourceManager.GetString("Mailmsg032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg033() As String
            Get
                Return ResourceManager.GetString("Mailmsg033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg034() As String
            Get
                Return ResourceManager.GetString("Mailmsg034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg035() As String
            Get
                Return ResourceManager.GetString("Mailmsg035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mailmsg036() As String
            Get
                Return ResourceManager.GetString("Mailmsg036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg001() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg002() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg003() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg004() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg005() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg006() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg007() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg008() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg009() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg010() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg011() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MailSelectmsg012() As String
            Get
                Return ResourceManager.GetString("MailSelectmsg012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg001() As String
            Get
                Return ResourceManager.GetString("Memory01msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg002() As String
            Get
                Return ResourceManager.GetString("Memory01msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg003() As String
            Get
                Return ResourceManager.GetString("Memory01msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg004() As String
            Get
                Return ResourceManager.GetString("Memory01msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg005() As String
            Get
                Return ResourceManager.GetString("Memory01msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg006() As String
            Get
                Return ResourceManager.GetString("Memory01msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg007() As String
            Get
                Return ResourceManager.GetString("Memory01msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg008() As String
            Get
                Return ResourceManager.GetString("Memory01msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg009() As String
            Get
                Return ResourceManager.GetString("Memory01msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg010() As String
            Get
                Return ResourceManager.GetString("Memory01msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory01msg011() As String
            Get
                Return ResourceManager.GetString("Memory01msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg001() As String
            Get
                Return ResourceManager.GetString("Memory02msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg002() As String
            Get
                Return ResourceManager.GetString("Memory02msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg003() As String
            Get
                Return ResourceManager.GetString("Memory02msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg004() As String
            Get
                Return ResourceManager.GetString("Memory02msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg005() As String
            Get
                Return ResourceManager.GetString("Memory02msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg006() As String
            Get
                Return ResourceManager.GetString("Memory02msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg007() As String
            Get
                Return ResourceManager.GetString("Memory02msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg008() As String
            Get
                Return ResourceManager.GetString("Memory02msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg009() As String
            Get
                Return ResourceManager.GetString("Memory02msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg010() As String
            Get
                Return ResourceManager.GetString("Memory02msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory02msg011() As String
            Get
                Return ResourceManager.GetString("Memory02msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg001() As String
            Get
                Return ResourceManager.GetString("Memory03msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg002() As String
            Get
                Return ResourceManager.GetString("Memory03msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg003() As String
            Get
                Return ResourceManager.GetString("Memory03msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg004() As String
            Get
                Return ResourceManager.GetString("Memory03msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg005() As String
            Get
                Return ResourceManager.GetString("Memory03msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg006() As String
            Get
                Return ResourceManager.GetString("Memory03msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg007() As String
            Get
                Return ResourceManager.GetString("Memory03msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg008() As String
            Get
                Return ResourceManager.GetString("Memory03msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg009() As String
            Get
                Return ResourceManager.GetString("Memory03msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg010() As String
            Get
                Return ResourceManager.GetString("Memory03msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory03msg011() As String
            Get
                Return ResourceManager.GetString("Memory03msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg001() As String
            Get
                Return ResourceManager.GetString("Memory04msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg002() As String
            Get
                Return ResourceManager.GetString("Memory04msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg003() As String
            Get
                Return ResourceManager.GetString("Memory04msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg004() As String
            Get
                Return ResourceManager.GetString("Memory04msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg005() As String
            Get
                Return ResourceManager.GetString("Memory04msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg006() As String
            Get
                Return ResourceManager.GetString("Memory04msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg007() As String
            Get
                Return ResourceManager.GetString("Memory04msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg008() As String
            Get
                Return ResourceManager.GetString("Memory04msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg009() As String
            Get
                Return ResourceManager.GetString("Memory04msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg010() As String
            Get
                Return ResourceManager.GetString("Memory04msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory04msg011() As String
            Get
                Return ResourceManager.GetString("Memory04msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg001() As String
            Get
                Return ResourceManager.GetString("Memory05msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg002() As String
            Get
                Return ResourceManager.GetString("Memory05msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg003() As String
            Get
                Return ResourceManager.GetString("Memory05msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg004() As String
            Get
                Return ResourceManager.GetString("Memory05msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg005() As String
            Get
                Return ResourceManager.GetString("Memory05msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg006() As String
            Get
                Return ResourceManager.GetString("Memory05msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg007() As String
            Get
                Return ResourceManager.GetString("Memory05msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg008() As String
            Get
                Return ResourceManager.GetString("Memory05msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg009() As String
            Get
                Return ResourceManager.GetString("Memory05msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg010() As String
            Get
                Return ResourceManager.GetString("Memory05msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory05msg011() As String
            Get
                Return ResourceManager.GetString("Memory05msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg001() As String
            Get
                Return ResourceManager.GetString("Memory06msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg002() As String
            Get
                Return ResourceManager.GetString("Memory06msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg003() As String
            Get
                Return ResourceManager.GetString("Memory06msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg004() As String
            Get
                Return ResourceManager.GetString("Memory06msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg005() As String
            Get
                Return ResourceManager.GetString("Memory06msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg006() As String
            Get
                Return ResourceManager.GetString("Memory06msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg007() As String
            Get
                Return ResourceManager.GetString("Memory06msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg008() As String
            Get
                Return ResourceManager.GetString("Memory06msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg009() As String
            Get
                Return ResourceManager.GetString("Memory06msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg010() As String
            Get
                Return ResourceManager.GetString("Memory06msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory06msg011() As String
            Get
                Return ResourceManager.GetString("Memory06msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg001() As String
            Get
                Return ResourceManager.GetString("Memory07msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg002() As String
            Get
                Return ResourceManager.GetString("Memory07msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg003() As String
            Get
                Return ResourceManager.GetString("Memory07msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg004() As String
            Get
                Return ResourceManager.GetString("Memory07msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg005() As String
            Get
                Return ResourceManager.GetString("Memory07msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg006() As String
            Get
                Return ResourceManager.GetString("Memory07msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg007() As String
            Get
                Return ResourceManager.GetString("Memory07msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg008() As String
            Get
                Return ResourceManager.GetString("Memory07msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg009() As String
            Get
                Return ResourceManager.GetString("Memory07msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg010() As String
            Get
                Return ResourceManager.GetString("Memory07msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory07msg011() As String
            Get
                Return ResourceManager.GetString("Memory07msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg001() As String
            Get
                Return ResourceManager.GetString("Memory08msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg002() As String
            Get
                Return ResourceManager.GetString("Memory08msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg003() As String
            Get
                Return ResourceManager.GetString("Memory08msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg004() As String
            Get
                Return ResourceManager.GetString("Memory08msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg005() As String
            Get
                Return ResourceManager.GetString("Memory08msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg006() As String
            Get
                Return ResourceManager.GetString("Memory08msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg007() As String
            Get
                Return ResourceManager.GetString("Memory08msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg008() As String
            Get
                Return ResourceManager.GetString("Memory08msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg009() As String
            Get
                Return ResourceManager.GetString("Memory08msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg010() As String
            Get
                Return ResourceManager.GetString("Memory08msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory08msg011() As String
            Get
                Return ResourceManager.GetString("Memory08msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg001() As String
            Get
                Return ResourceManager.GetString("Memory09msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg002() As String
            Get
                Return ResourceManager.GetString("Memory09msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg003() As String
            Get
                Return ResourceManager.GetString("Memory09msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg004() As String
            Get
                Return ResourceManager.GetString("Memory09msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg005() As String
            Get
                Return ResourceManager.GetString("Memory09msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg006() As String
            Get
                Return ResourceManager.GetString("Memory09msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg007() As String
            Get
                Return ResourceManager.GetString("Memory09msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg008() As String
            Get
                Return ResourceManager.GetString("Memory09msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg009() As String
            Get
                Return ResourceManager.GetString("Memory09msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg010() As String
            Get
                Return ResourceManager.GetString("Memory09msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory09msg011() As String
            Get
                Return ResourceManager.GetString("Memory09msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg001() As String
            Get
                Return ResourceManager.GetString("Memory10msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg002() As String
            Get
                Return ResourceManager.GetString("Memory10msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg003() As String
            Get
                Return ResourceManager.GetString("Memory10msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg004() As String
            Get
                Return ResourceManager.GetString("Memory10msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg005() As String
            Get
                Return ResourceManager.GetString("Memory10msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg006() As String
            Get
                Return ResourceManager.GetString("Memory10msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg007() As String
            Get
                Return ResourceManager.GetString("Memory10msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg008() As String
            Get
                Return ResourceManager.GetString("Memory10msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg009() As String
            Get
                Return ResourceManager.GetString("Memory10msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg010() As String
            Get
                Return ResourceManager.GetString("Memory10msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory10msg011() As String
            Get
                Return ResourceManager.GetString("Memory10msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg001() As String
            Get
                Return ResourceManager.GetString("Memory11msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg002() As String
            Get
                Return ResourceManager.GetString("Memory11msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg003() As String
            Get
                Return ResourceManager.GetString("Memory11msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg004() As String
            Get
                Return ResourceManager.GetString("Memory11msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg005() As String
            Get
                Return ResourceManager.GetString("Memory11msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg006() As String
            Get
                Return ResourceManager.GetString("Memory11msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg007() As String
            Get
                Return ResourceManager.GetString("Memory11msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg008() As String
            Get
                Return ResourceManager.GetString("Memory11msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg009() As String
            Get
                Return ResourceManager.GetString("Memory11msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg010() As String
            Get
                Return ResourceManager.GetString("Memory11msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory11msg011() As String
            Get
                Return ResourceManager.GetString("Memory11msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg001() As String
            Get
                Return ResourceManager.GetString("Memory12msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg002() As String
            Get
                Return ResourceManager.GetString("Memory12msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg003() As String
            Get
                Return ResourceManager.GetString("Memory12msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg004() As String
            Get
                Return ResourceManager.GetString("Memory12msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg005() As String
            Get
                Return ResourceManager.GetString("Memory12msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg006() As String
            Get
                Return ResourceManager.GetString("Memory12msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg007() As String
            Get
                Return ResourceManager.GetString("Memory12msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg008() As String
            Get
                Return ResourceManager.GetString("Memory12msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg009() As String
            Get
                Return ResourceManager.GetString("Memory12msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg010() As String
            Get
                Return ResourceManager.GetString("Memory12msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory12msg011() As String
            Get
                Return ResourceManager.GetString("Memory12msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg001() As String
            Get
                Return ResourceManager.GetString("Memory13msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg002() As String
            Get
                Return ResourceManager.GetString("Memory13msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg003() As String
            Get
                Return ResourceManager.GetString("Memory13msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg004() As String
            Get
                Return ResourceManager.GetString("Memory13msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg005() As String
            Get
                Return ResourceManager.GetString("Memory13msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg006() As String
            Get
                Return ResourceManager.GetString("Memory13msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg007() As String
            Get
                Return ResourceManager.GetString("Memory13msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg008() As String
            Get
                Return ResourceManager.GetString("Memory13msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg009() As String
            Get
                Return ResourceManager.GetString("Memory13msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg010() As String
            Get
                Return ResourceManager.GetString("Memory13msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory13msg011() As String
            Get
                Return ResourceManager.GetString("Memory13msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg001() As String
            Get
                Return ResourceManager.GetString("Memory14msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg002() As String
            Get
                Return ResourceManager.GetString("Memory14msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg003() As String
            Get
                Return ResourceManager.GetString("Memory14msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg004() As String
            Get
                Return ResourceManager.GetString("Memory14msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg005() As String
            Get
                Return ResourceManager.GetString("Memory14msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg006() As String
            Get
                Return ResourceManager.GetString("Memory14msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg007() As String
            Get
                Return ResourceManager.GetString("Memory14msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg008() As String
            Get
                Return ResourceManager.GetString("Memory14msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg009() As String
            Get
                Return ResourceManager.GetString("Memory14msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg010() As String
            Get
                Return ResourceManager.GetString("Memory14msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory14msg011() As String
            Get
                Return ResourceManager.GetString("Memory14msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg001() As String
            Get
                Return ResourceManager.GetString("Memory15msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg002() As String
            Get
                Return ResourceManager.GetString("Memory15msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg003() As String
            Get
                Return ResourceManager.GetString("Memory15msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg004() As String
            Get
                Return ResourceManager.GetString("Memory15msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg005() As String
            Get
                Return ResourceManager.GetString("Memory15msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg006() As String
            Get
                Return ResourceManager.GetString("Memory15msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg007() As String
            Get
                Return ResourceManager.GetString("Memory15msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg008() As String
            Get
                Return ResourceManager.GetString("Memory15msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg009() As String
            Get
                Return ResourceManager.GetString("Memory15msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg010() As String
            Get
                Return ResourceManager.GetString("Memory15msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Memory15msg011() As String
            Get
                Return ResourceManager.GetString("Memory15msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg001() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg002() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg003() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg004() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg005() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg006() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg007() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MemoryTabmsg008() As String
            Get
                Return ResourceManager.GetString("MemoryTabmsg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg001() As String
            Get
                Return ResourceManager.GetString("msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg002() As String
            Get
                Return ResourceManager.GetString("msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg003() As String
            Get
                Return ResourceManager.GetString("msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg004() As String
            Get
                Return ResourceManager.GetString("msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg005() As String
            Get
                Return ResourceManager.GetString("msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg006() As String
            Get
                Return ResourceManager.GetString("msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg007() As String
            Get
                Return ResourceManager.GetString("msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg008() As String
            Get
                Return ResourceManager.GetString("msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg009() As String
            Get
                Return ResourceManager.GetString("msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg010() As String
            Get
                Return ResourceManager.GetString("msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg011() As String
            Get
                Return ResourceManager.GetString("msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg012() As String
            Get
                Return ResourceManager.GetString("msg012", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg013() As String
            Get
                Return ResourceManager.GetString("msg013", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg014() As String
            Get
                Return ResourceManager.GetString("msg014", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg015() As String
            Get
                Return ResourceManager.GetString("msg015", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg016() As String
            Get
                Return ResourceManager.GetString("msg016", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg017() As String
            Get
                Return ResourceManager.GetString("msg017", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg018() As String
            Get
                Return ResourceManager.GetString("msg018", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg019() As String
            Get
                Return ResourceManager.GetString("msg019", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg020() As String
            Get
                Return ResourceManager.GetString("msg020", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg021() As String
            Get
                Return ResourceManager.GetString("msg021", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg022() As String
            Get
                Return ResourceManager.GetString("msg022", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg023() As String
            Get
                Return ResourceManager.GetString("msg023", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg024() As String
            Get
                Return ResourceManager.GetString("msg024", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg025() As String
            Get
                Return ResourceManager.GetString("msg025", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg026() As String
            Get
                Return ResourceManager.GetString("msg026", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg027() As String
            Get
                Return ResourceManager.GetString("msg027", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg028() As String
            Get
                Return ResourceManager.GetString("msg028", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg029() As String
            Get
                Return ResourceManager.GetString("msg029", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg030() As String
            Get
                Return ResourceManager.GetString("msg030", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg031() As String
            Get
                Return ResourceManager.GetString("msg031", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg032() As String
            Get
                Return ResourceManager.GetString("msg032", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg033() As String
            Get
                Return ResourceManager.GetString("msg033", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg034() As String
            Get
                Return ResourceManager.GetString("msg034", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg035() As String
            Get
                Return ResourceManager.GetString("msg035", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg036() As String
            Get
                Return ResourceManager.GetString("msg036", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg037() As String
            Get
                Return ResourceManager.GetString("msg037", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg038() As String
            Get
                Return ResourceManager.GetString("msg038", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg039() As String
            Get
                Return ResourceManager.GetString("msg039", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg040() As String
            Get
                Return ResourceManager.GetString("msg040", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg041() As String
            Get
                Return ResourceManager.GetString("msg041", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg042() As String
            Get
                Return ResourceManager.GetString("msg042", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg043() As String
            Get
                Return ResourceManager.GetString("msg043", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg044() As String
            Get
                Return ResourceManager.GetString("msg044", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg045() As String
            Get
                Return ResourceManager.GetString("msg045", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg046() As String
            Get
                Return ResourceManager.GetString("msg046", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg050() As String
            Get
                Return ResourceManager.GetString("msg050", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg051() As String
            Get
                Return ResourceManager.GetString("msg051", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg077() As String
            Get
                Return ResourceManager.GetString("msg077", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg086() As String
            Get
                Return ResourceManager.GetString("msg086", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg091() As String
            Get
                Return ResourceManager.GetString("msg091", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg092() As String
            Get
                Return ResourceManager.GetString("msg092", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg093() As String
            Get
                Return ResourceManager.GetString("msg093", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg094() As String
            Get
                Return ResourceManager.GetString("msg094", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg095() As String
            Get
                Return ResourceManager.GetString("msg095", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg096() As String
            Get
                Return ResourceManager.GetString("msg096", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg130() As String
            Get
                Return ResourceManager.GetString("msg130", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg131() As String
            Get
                Return ResourceManager.GetString("msg131", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg132() As String
            Get
                Return ResourceManager.GetString("msg132", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg133() As String
            Get
                Return ResourceManager.GetString("msg133", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg134() As String
            Get
                Return ResourceManager.GetString("msg134", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg135() As String
            Get
                Return ResourceManager.GetString("msg135", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg136() As String
            Get
                Return ResourceManager.GetString("msg136", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg137() As String
            Get
                Return ResourceManager.GetString("msg137", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg138() As String
            Get
                Return ResourceManager.GetString("msg138", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg139() As String
            Get
                Return ResourceManager.GetString("msg139", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg140() As String
            Get
                Return ResourceManager.GetString("msg140", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg141() As String
            Get
                Return ResourceManager.GetString("msg141", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg142() As String
            Get
                Return ResourceManager.GetString("msg142", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg143() As String
            Get
                Return ResourceManager.GetString("msg143", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg144() As String
            Get
                Return ResourceManager.GetString("msg144", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg145() As String
            Get
                Return ResourceManager.GetString("msg145", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg146() As String
            Get
                Return ResourceManager.GetString("msg146", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg147() As String
            Get
                Return ResourceManager.GetString("msg147", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg148() As String
            Get
                Return ResourceManager.GetString("msg148", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg149() As String
            Get
                Return ResourceManager.GetString("msg149", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg150() As String
            Get
                Return ResourceManager.GetString("msg150", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg151() As String
            Get
                Return ResourceManager.GetString("msg151", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg152() As String
            Get
                Return ResourceManager.GetString("msg152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg153() As String
            Get
                Return ResourceManager.GetString("msg153", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg154() As String
            Get
                Return ResourceManager.GetString("msg154", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg155() As String
            Get
                Return ResourceManager.GetString("msg155", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg156() As String
            Get
                Return ResourceManager.GetString("msg156", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg157() As String
            Get
                Return ResourceManager.GetString("msg157", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg158() As String
            Get
                Return ResourceManager.GetString("msg158", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg159() As String
            Get
                Return ResourceManager.GetString("msg159", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg160() As String
            Get
                Return ResourceManager.GetString("msg160", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg161() As String
            Get
                Return ResourceManager.GetString("msg161", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg162() As String
            Get
                Return ResourceManager.GetString("msg162", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg163() As String
            Get
                Return ResourceManager.GetString("msg163", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg164() As String
            Get
                Return ResourceManager.GetString("msg164", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg165() As String
            Get
                Return ResourceManager.GetString("msg165", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg166() As String
            Get
                Return ResourceManager.GetString("msg166", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg167() As String
            Get
                Return ResourceManager.GetString("msg167", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg168() As String
            Get
                Return ResourceManager.GetString("msg168", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg169() As String
            Get
                Return ResourceManager.GetString("msg169", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg170() As String
            Get
                Return ResourceManager.GetString("msg170", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg171() As String
            Get
                Return ResourceManager.GetString("msg171", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg172() As String
            Get
                Return ResourceManager.GetString("msg172", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg173() As String
            Get
                Return ResourceManager.GetString("msg173", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg174() As String
            Get
                Return ResourceManager.GetString("msg174", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg175() As String
            Get
                Return ResourceManager.GetString("msg175", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg176() As String
            Get
                Return ResourceManager.GetString("msg176", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg177() As String
            Get
                Return ResourceManager.GetString("msg177", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg178() As String
            Get
                Return ResourceManager.GetString("msg178", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg179() As String
            Get
                Return ResourceManager.GetString("msg179", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg180() As String
            Get
                Return ResourceManager.GetString("msg180", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg181() As String
            Get
                Return ResourceManager.GetString("msg181", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg182() As String
            Get
                Return ResourceManager.GetString("msg182", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg183() As String
            Get
                Return ResourceManager.GetString("msg183", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg184() As String
            Get
                Return ResourceManager.GetString("msg184", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg185() As String
            Get
                Return ResourceManager.GetString("msg185", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg186() As String
            Get
                Return ResourceManager.GetString("msg186", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg187() As String
            Get
                Return ResourceManager.GetString("msg187", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg188() As String
            Get
                Return ResourceManager.GetString("msg188", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg189() As String
            Get
                Return ResourceManager.GetString("msg189", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg190() As String
            Get
                Return ResourceManager.GetString("msg190", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg191() As String
            Get
                Return ResourceManager.GetString("msg191", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg192() As String
            Get
                Return ResourceManager.GetString("msg192", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg193() As String
            Get
                Return ResourceManager.GetString("msg193", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg194() As String
            Get
                Return ResourceManager.GetString("msg194", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg195() As String
            Get
                Return ResourceManager.GetString("msg195", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg196() As String
            Get
                Return ResourceManager.GetString("msg196", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg197() As String
            Get
                Return ResourceManager.GetString("msg197", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg198() As String
            Get
                Return ResourceManager.GetString("msg198", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg199() As String
            Get
                Return ResourceManager.GetString("msg199", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg200() As String
            Get
                Return ResourceManager.GetString("msg200", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg201() As String
            Get
                Return ResourceManager.GetString("msg201", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg202() As String
            Get
                Return ResourceManager.GetString("msg202", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg203() As String
            Get
                Return ResourceManager.GetString("msg203", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg204() As String
            Get
                Return ResourceManager.GetString("msg204", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg205() As String
            Get
                Return ResourceManager.GetString("msg205", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg206() As String
            Get
                Return ResourceManager.GetString("msg206", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg207() As String
            Get
                Return ResourceManager.GetString("msg207", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg208() As String
            Get
                Return ResourceManager.GetString("msg208", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg209() As String
            Get
                Return ResourceManager.GetString("msg209", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg210() As String
            Get
                Return ResourceManager.GetString("msg210", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg211() As String
            Get
                Return ResourceManager.GetString("msg211", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg212() As String
            Get
                Return ResourceManager.GetString("msg212", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg213() As String
            Get
                Return ResourceManager.GetString("msg213", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg214() As String
            Get
                Return ResourceManager.GetString("msg214", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg215() As String
            Get
                Return ResourceManager.GetString("msg215", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg216() As String
            Get
                Return ResourceManager.GetString("msg216", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg217() As String
            Get
                Return ResourceManager.GetString("msg217", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg218() As String
            Get
                Return ResourceManager.GetString("msg218", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg219() As String
            Get
                Return ResourceManager.GetString("msg219", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg220() As String
            Get
                Return ResourceManager.GetString("msg220", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg221() As String
            Get
                Return ResourceManager.GetString("msg221", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg222() As String
            Get
                Return ResourceManager.GetString("msg222", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg223() As String
            Get
                Return ResourceManager.GetString("msg223", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg224() As String
            Get
                Return ResourceManager.GetString("msg224", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg225() As String
            Get
                Return ResourceManager.GetString("msg225", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg226() As String
            Get
                Return ResourceManager.GetString("msg226", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg227() As String
            Get
                Return ResourceManager.GetString("msg227", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg228() As String
            Get
                Return ResourceManager.GetString("msg228", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg229() As String
            Get
                Return ResourceManager.GetString("msg229", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg230() As String
            Get
                Return ResourceManager.GetString("msg230", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg231() As String
            Get
                Return ResourceManager.GetString("msg231", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg232() As String
            Get
                Return ResourceManager.GetString("msg232", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg233() As String
            Get
                Return ResourceManager.GetString("msg233", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg234() As String
            Get
                Return ResourceManager.GetString("msg234", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg235() As String
            Get
                Return ResourceManager.GetString("msg235", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg236() As String
            Get
                Return ResourceManager.GetString("msg236", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg237() As String
            Get
                Return ResourceManager.GetString("msg237", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg238() As String
            Get
                Return ResourceManager.GetString("msg238", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg239() As String
            Get
                Return ResourceManager.GetString("msg239", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg240() As String
            Get
                Return ResourceManager.GetString("msg240", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg241() As String
            Get
                Return ResourceManager.GetString("msg241", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg242() As String
            Get
                Return ResourceManager.GetString("msg242", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg243() As String
            Get
                Return ResourceManager.GetString("msg243", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg244() As String
            Get
                Return ResourceManager.GetString("msg244", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg245() As String
            Get
                Return ResourceManager.GetString("msg245", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg246() As String
            Get
                Return ResourceManager.GetString("msg246", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg247() As String
            Get
                Return ResourceManager.GetString("msg247", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg248() As String
            Get
                Return ResourceManager.GetString("msg248", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg249() As String
            Get
                Return ResourceManager.GetString("msg249", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg250() As String
            Get
                Return ResourceManager.GetString("msg250", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg251() As String
            Get
                Return ResourceManager.GetString("msg251", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg252() As String
            Get
                Return ResourceManager.GetString("msg252", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg253() As String
            Get
                Return ResourceManager.GetString("msg253", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg254() As String
            Get
                Return ResourceManager.GetString("msg254", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg255() As String
            Get
                Return ResourceManager.GetString("msg255", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg256() As String
            Get
                Return ResourceManager.GetString("msg256", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg257() As String
            Get
                Return ResourceManager.GetString("msg257", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg258() As String
            Get
                Return ResourceManager.GetString("msg258", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg259() As String
            Get
                Return ResourceManager.GetString("msg259", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg260() As String
            Get
                Return ResourceManager.GetString("msg260", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg261() As String
            Get
                Return ResourceManager.GetString("msg261", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg262() As String
            Get
                Return ResourceManager.GetString("msg262", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg263() As String
            Get
                Return ResourceManager.GetString("msg263", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg264() As String
            Get
                Return ResourceManager.GetString("msg264", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg265() As String
            Get
                Return ResourceManager.GetString("msg265", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg266() As String
            Get
                Return ResourceManager.GetString("msg266", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg267() As String
            Get
                Return ResourceManager.GetString("msg267", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg268() As String
            Get
                Return ResourceManager.GetString("msg268", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg269() As String
            Get
                Return ResourceManager.GetString("msg269", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg270() As String
            Get
                Return ResourceManager.GetString("msg270", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg271() As String
            Get
                Return ResourceManager.GetString("msg271", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg272() As String
            Get
                Return ResourceManager.GetString("msg272", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg273() As String
            Get
                Return ResourceManager.GetString("msg273", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg274() As String
            Get
                Return ResourceManager.GetString("msg274", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg275() As String
            Get
                Return ResourceManager.GetString("msg275", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg276() As String
            Get
                Return ResourceManager.GetString("msg276", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg277() As String
            Get
                Return ResourceManager.GetString("msg277", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg278() As String
            Get
                Return ResourceManager.GetString("msg278", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg279() As String
            Get
                Return ResourceManager.GetString("msg279", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg280() As String
            Get
                Return ResourceManager.GetString("msg280", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg281() As String
            Get
                Return ResourceManager.GetString("msg281", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg282() As String
            Get
                Return ResourceManager.GetString("msg282", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg283() As String
            Get
                Return ResourceManager.GetString("msg283", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg284() As String
            Get
                Return ResourceManager.GetString("msg284", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg285() As String
            Get
                Return ResourceManager.GetString("msg285", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg286() As String
            Get
                Return ResourceManager.GetString("msg286", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg287() As String
            Get
                Return ResourceManager.GetString("msg287", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg288() As String
            Get
                Return ResourceManager.GetString("msg288", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg289() As String
            Get
                Return ResourceManager.GetString("msg289", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg290() As String
            Get
                Return ResourceManager.GetString("msg290", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg291() As String
            Get
                Return ResourceManager.GetString("msg291", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg292() As String
            Get
                Return ResourceManager.GetString("msg292", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg293() As String
            Get
                Return ResourceManager.GetString("msg293", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg294() As String
            Get
                Return ResourceManager.GetString("msg294", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg295() As String
            Get
                Return ResourceManager.GetString("msg295", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg296() As String
            Get
                Return ResourceManager.GetString("msg296", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg297() As String
            Get
                Return ResourceManager.GetString("msg297", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg298() As String
            Get
                Return ResourceManager.GetString("msg298", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg299() As String
            Get
                Return ResourceManager.GetString("msg299", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg300() As String
            Get
                Return ResourceManager.GetString("msg300", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg301() As String
            Get
                Return ResourceManager.GetString("msg301", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg302() As String
            Get
                Return ResourceManager.GetString("msg302", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg303() As String
            Get
                Return ResourceManager.GetString("msg303", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg304() As String
            Get
                Return ResourceManager.GetString("msg304", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg305() As String
            Get
                Return ResourceManager.GetString("msg305", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg306() As String
            Get
                Return ResourceManager.GetString("msg306", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg307() As String
            Get
                Return ResourceManager.GetString("msg307", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg308() As String
            Get
                Return ResourceManager.GetString("msg308", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg309() As String
            Get
                Return ResourceManager.GetString("msg309", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg310() As String
            Get
                Return ResourceManager.GetString("msg310", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg311() As String
            Get
                Return ResourceManager.GetString("msg311", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg312() As String
            Get
                Return ResourceManager.GetString("msg312", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg313() As String
            Get
                Return ResourceManager.GetString("msg313", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg314() As String
            Get
                Return ResourceManager.GetString("msg314", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg315() As String
            Get
                Return ResourceManager.GetString("msg315", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg316() As String
            Get
                Return ResourceManager.GetString("msg316", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg317() As String
            Get
                Return ResourceManager.GetString("msg317", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg318() As String
            Get
                Return ResourceManager.GetString("msg318", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg319() As String
            Get
                Return ResourceManager.GetString("msg319", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg320() As String
            Get
                Return ResourceManager.GetString("msg320", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg321() As String
            Get
                Return ResourceManager.GetString("msg321", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg322() As String
            Get
                Return ResourceManager.GetString("msg322", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg323() As String
            Get
                Return ResourceManager.GetString("msg323", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg324() As String
            Get
                Return ResourceManager.GetString("msg324", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg325() As String
            Get
                Return ResourceManager.GetString("msg325", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg326() As String
            Get
                Return ResourceManager.GetString("msg326", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg327() As String
            Get
                Return ResourceManager.GetString("msg327", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg328() As String
            Get
                Return ResourceManager.GetString("msg328", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg329() As String
            Get
                Return ResourceManager.GetString("msg329", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg330() As String
            Get
                Return ResourceManager.GetString("msg330", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg331() As String
            Get
                Return ResourceManager.GetString("msg331", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg332() As String
            Get
                Return ResourceManager.GetString("msg332", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg333() As String
            Get
                Return ResourceManager.GetString("msg333", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg334() As String
            Get
                Return ResourceManager.GetString("msg334", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg335() As String
            Get
                Return ResourceManager.GetString("msg335", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg336() As String
            Get
                Return ResourceManager.GetString("msg336", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg337() As String
            Get
                Return ResourceManager.GetString("msg337", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg338() As String
            Get
                Return ResourceManager.GetString("msg338", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg339() As String
            Get
                Return ResourceManager.GetString("msg339", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg340() As String
            Get
                Return ResourceManager.GetString("msg340", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg341() As String
            Get
                Return ResourceManager.GetString("msg341", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg342() As String
            Get
                Return ResourceManager.GetString("msg342", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg343() As String
            Get
                Return ResourceManager.GetString("msg343", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg350() As String
            Get
                Return ResourceManager.GetString("msg350", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg351() As String
            Get
                Return ResourceManager.GetString("msg351", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg352() As String
            Get
                Return ResourceManager.GetString("msg352", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg353() As String
            Get
                Return ResourceManager.GetString("msg353", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg354() As String
            Get
                Return ResourceManager.GetString("msg354", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg355() As String
            Get
                Return ResourceManager.GetString("msg355", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg356() As String
            Get
                Return ResourceManager.GetString("msg356", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg357() As String
            Get
                Return ResourceManager.GetString("msg357", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg358() As String
            Get
                Return ResourceManager.GetString("msg358", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg359() As String
            Get
                Return ResourceManager.GetString("msg359", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg360() As String
            Get
                Return ResourceManager.GetString("msg360", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg361() As String
            Get
                Return ResourceManager.GetString("msg361", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg362() As String
            Get
                Return ResourceManager.GetString("msg362", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg363() As String
            Get
                Return ResourceManager.GetString("msg363", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg364() As String
            Get
                Return ResourceManager.GetString("msg364", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg365() As String
            Get
                Return ResourceManager.GetString("msg365", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg366() As String
            Get
                Return ResourceManager.GetString("msg366", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg367() As String
            Get
                Return ResourceManager.GetString("msg367", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg368() As String
            Get
                Return ResourceManager.GetString("msg368", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg369() As String
            Get
                Return ResourceManager.GetString("msg369", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg370() As String
            Get
                Return ResourceManager.GetString("msg370", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg371() As String
            Get
                Return ResourceManager.GetString("msg371", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg372() As String
            Get
                Return ResourceManager.GetString("msg372", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg373() As String
            Get
                Return ResourceManager.GetString("msg373", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg374() As String
            Get
                Return ResourceManager.GetString("msg374", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg375() As String
            Get
                Return ResourceManager.GetString("msg375", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg376() As String
            Get
                Return ResourceManager.GetString("msg376", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg377() As String
            Get
                Return ResourceManager.GetString("msg377", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg378() As String
            Get
                Return ResourceManager.GetString("msg378", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg379() As String
            Get
                Return ResourceManager.GetString("msg379", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg380() As String
            Get
                Return ResourceManager.GetString("msg380", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg381() As String
            Get
                Return ResourceManager.GetString("msg381", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg382() As String
            Get
                Return ResourceManager.GetString("msg382", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg383() As String
            Get
                Return ResourceManager.GetString("msg383", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg384() As String
            Get
                Return ResourceManager.GetString("msg384", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg385() As String
            Get
                Return ResourceManager.GetString("msg385", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg386() As String
            Get
                Return ResourceManager.GetString("msg386", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg387() As String
            Get
                Return ResourceManager.GetString("msg387", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg388() As String
            Get
                Return ResourceManager.GetString("msg388", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg389() As String
            Get
                Return ResourceManager.GetString("msg389", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg390() As String
            Get
                Return ResourceManager.GetString("msg390", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg391() As String
            Get
                Return ResourceManager.GetString("msg391", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg392() As String
            Get
                Return ResourceManager.GetString("msg392", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg393() As String
            Get
                Return ResourceManager.GetString("msg393", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg394() As String
            Get
                Return ResourceManager.GetString("msg394", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg395() As String
            Get
                Return ResourceManager.GetString("msg395", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg396() As String
            Get
                Return ResourceManager.GetString("msg396", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg397() As String
            Get
                Return ResourceManager.GetString("msg397", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg398() As String
            Get
                Return ResourceManager.GetString("msg398", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg399() As String
            Get
                Return ResourceManager.GetString("msg399", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg400() As String
            Get
                Return ResourceManager.GetString("msg400", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg401() As String
            Get
                Return ResourceManager.GetString("msg401", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg402() As String
            Get
                Return ResourceManager.GetString("msg402", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg435() As String
            Get
                Return ResourceManager.GetString("msg435", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg436() As String
            Get
                Return ResourceManager.GetString("msg436", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg437() As String
            Get
                Return ResourceManager.GetString("msg437", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg438() As String
            Get
                Return ResourceManager.GetString("msg438", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg490() As String
            Get
                Return ResourceManager.GetString("msg490", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg491() As String
            Get
                Return ResourceManager.GetString("msg491", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg492() As String
            Get
                Return ResourceManager.GetString("msg492", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg493() As String
            Get
                Return ResourceManager.GetString("msg493", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg494() As String
            Get
                Return ResourceManager.GetString("msg494", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg495() As String
            Get
                Return ResourceManager.GetString("msg495", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg496() As String
            Get
                Return ResourceManager.GetString("msg496", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg497() As String
            Get
                Return ResourceManager.GetString("msg497", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg498() As String
            Get
                Return ResourceManager.GetString("msg498", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg499() As String
            Get
                Return ResourceManager.GetString("msg499", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg500() As String
            Get
                Return ResourceManager.GetString("msg500", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg501() As String
            Get
                Return ResourceManager.GetString("msg501", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg502() As String
            Get
                Return ResourceManager.GetString("msg502", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg503() As String
            Get
                Return ResourceManager.GetString("msg503", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg505() As String
            Get
                Return ResourceManager.GetString("msg505", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg506() As String
            Get
                Return ResourceManager.GetString("msg506", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg507() As String
            Get
                Return ResourceManager.GetString("msg507", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg508() As String
            Get
                Return ResourceManager.GetString("msg508", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg509() As String
            Get
                Return ResourceManager.GetString("msg509", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg510() As String
            Get
                Return ResourceManager.GetString("msg510", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg511() As String
            Get
                Return ResourceManager.GetString("msg511", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg512() As String
            Get
                Return ResourceManager.GetString("msg512", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg513() As String
            Get
                Return ResourceManager.GetString("msg513", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg514() As String
            Get
                Return ResourceManager.GetString("msg514", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg515() As String
            Get
                Return ResourceManager.GetString("msg515", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg516() As String
            Get
                Return ResourceManager.GetString("msg516", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg517() As String
            Get
                Return ResourceManager.GetString("msg517", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg518() As String
            Get
                Return ResourceManager.GetString("msg518", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg519() As String
            Get
                Return ResourceManager.GetString("msg519", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg520() As String
            Get
                Return ResourceManager.GetString("msg520", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg521() As String
            Get
                Return ResourceManager.GetString("msg521", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg522() As String
            Get
                Return ResourceManager.GetString("msg522", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg523() As String
            Get
                Return ResourceManager.GetString("msg523", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property msg524() As String
            Get
                Return ResourceManager.GetString("msg524", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg001() As String
            Get
                Return ResourceManager.GetString("SetTabmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg002() As String
            Get
                Return ResourceManager.GetString("SetTabmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg003() As String
            Get
                Return ResourceManager.GetString("SetTabmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg004() As String
            Get
                Return ResourceManager.GetString("SetTabmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg005() As String
            Get
                Return ResourceManager.GetString("SetTabmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetTabmsg006() As String
            Get
                Return ResourceManager.GetString("SetTabmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg001() As String
            Get
                Return ResourceManager.GetString("Step01msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg002() As String
            Get
                Return ResourceManager.GetString("Step01msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg003() As String
            Get
                Return ResourceManager.GetString("Step01msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg004() As String
            Get
                Return ResourceManager.GetString("Step01msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg005() As String
            Get
                Return ResourceManager.GetString("Step01msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg006() As String
            Get
                Return ResourceManager.GetString("Step01msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg007() As String
            Get
                Return ResourceManager.GetString("Step01msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg008() As String
            Get
                Return ResourceManager.GetString("Step01msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg009() As String
            Get
                Return ResourceManager.GetString("Step01msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg010() As String
            Get
                Return ResourceManager.GetString("Step01msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step01msg011() As String
            Get
                Return ResourceManager.GetString("Step01msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg001() As String
            Get
                Return ResourceManager.GetString("Step02msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg002() As String
            Get
                Return ResourceManager.GetString("Step02msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg003() As String
            Get
                Return ResourceManager.GetString("Step02msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg004() As String
            Get
                Return ResourceManager.GetString("Step02msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg005() As String
            Get
                Return ResourceManager.GetString("Step02msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg006() As String
            Get
                Return ResourceManager.GetString("Step02msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg007() As String
            Get
                Return ResourceManager.GetString("Step02msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg008() As String
            Get
                Return ResourceManager.GetString("Step02msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg009() As String
            Get
                Return ResourceManager.GetString("Step02msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg010() As String
            Get
                Return ResourceManager.GetString("Step02msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step02msg011() As String
            Get
                Return ResourceManager.GetString("Step02msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg001() As String
            Get
                Return ResourceManager.GetString("Step03msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg002() As String
            Get
                Return ResourceManager.GetString("Step03msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg003() As String
            Get
                Return ResourceManager.GetString("Step03msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg004() As String
            Get
                Return ResourceManager.GetString("Step03msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg005() As String
            Get
                Return ResourceManager.GetString("Step03msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg006() As String
            Get
                Return ResourceManager.GetString("Step03msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg007() As String
            Get
                Return ResourceManager.GetString("Step03msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg008() As String
            Get
                Return ResourceManager.GetString("Step03msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg009() As String
            Get
                Return ResourceManager.GetString("Step03msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg010() As String
            Get
                Return ResourceManager.GetString("Step03msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step03msg011() As String
            Get
                Return ResourceManager.GetString("Step03msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg001() As String
            Get
                Return ResourceManager.GetString("Step04msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg002() As String
            Get
                Return ResourceManager.GetString("Step04msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg003() As String
            Get
                Return ResourceManager.GetString("Step04msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg004() As String
            Get
                Return ResourceManager.GetString("Step04msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg005() As String
            Get
                Return ResourceManager.GetString("Step04msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg006() As String
            Get
                Return ResourceManager.GetString("Step04msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg007() As String
            Get
                Return ResourceManager.GetString("Step04msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg008() As String
            Get
                Return ResourceManager.GetString("Step04msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg009() As String
            Get
                Return ResourceManager.GetString("Step04msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg010() As String
            Get
                Return ResourceManager.GetString("Step04msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step04msg011() As String
            Get
                Return ResourceManager.GetString("Step04msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg001() As String
            Get
                Return ResourceManager.GetString("Step05msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg002() As String
            Get
                Return ResourceManager.GetString("Step05msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg003() As String
            Get
                Return ResourceManager.GetString("Step05msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg004() As String
            Get
                Return ResourceManager.GetString("Step05msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg005() As String
            Get
                Return ResourceManager.GetString("Step05msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg006() As String
            Get
                Return ResourceManager.GetString("Step05msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg007() As String
            Get
                Return ResourceManager.GetString("Step05msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg008() As String
            Get
                Return ResourceManager.GetString("Step05msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg009() As String
            Get
                Return ResourceManager.GetString("Step05msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg010() As String
            Get
                Return ResourceManager.GetString("Step05msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step05msg011() As String
            Get
                Return ResourceManager.GetString("Step05msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg001() As String
            Get
                Return ResourceManager.GetString("Step06msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg002() As String
            Get
                Return ResourceManager.GetString("Step06msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg003() As String
            Get
                Return ResourceManager.GetString("Step06msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg004() As String
            Get
                Return ResourceManager.GetString("Step06msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg005() As String
            Get
                Return ResourceManager.GetString("Step06msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg006() As String
            Get
                Return ResourceManager.GetString("Step06msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg007() As String
            Get
                Return ResourceManager.GetString("Step06msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg008() As String
            Get
                Return ResourceManager.GetString("Step06msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg009() As String
            Get
                Return ResourceManager.GetString("Step06msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg010() As String
            Get
                Return ResourceManager.GetString("Step06msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step06msg011() As String
            Get
                Return ResourceManager.GetString("Step06msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg001() As String
            Get
                Return ResourceManager.GetString("Step07msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg002() As String
            Get
                Return ResourceManager.GetString("Step07msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg003() As String
            Get
                Return ResourceManager.GetString("Step07msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg004() As String
            Get
                Return ResourceManager.GetString("Step07msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg005() As String
            Get
                Return ResourceManager.GetString("Step07msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg006() As String
            Get
                Return ResourceManager.GetString("Step07msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg007() As String
            Get
                Return ResourceManager.GetString("Step07msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg008() As String
            Get
                Return ResourceManager.GetString("Step07msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg009() As String
            Get
                Return ResourceManager.GetString("Step07msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg010() As String
            Get
                Return ResourceManager.GetString("Step07msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step07msg011() As String
            Get
                Return ResourceManager.GetString("Step07msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg001() As String
            Get
                Return ResourceManager.GetString("Step08msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg002() As String
            Get
                Return ResourceManager.GetString("Step08msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg003() As String
            Get
                Return ResourceManager.GetString("Step08msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg004() As String
            Get
                Return ResourceManager.GetString("Step08msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg005() As String
            Get
                Return ResourceManager.GetString("Step08msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg006() As String
            Get
                Return ResourceManager.GetString("Step08msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg007() As String
            Get
                Return ResourceManager.GetString("Step08msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg008() As String
            Get
                Return ResourceManager.GetString("Step08msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg009() As String
            Get
                Return ResourceManager.GetString("Step08msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg010() As String
            Get
                Return ResourceManager.GetString("Step08msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step08msg011() As String
            Get
                Return ResourceManager.GetString("Step08msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg001() As String
            Get
                Return ResourceManager.GetString("Step09msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg002() As String
            Get
                Return ResourceManager.GetString("Step09msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg003() As String
            Get
                Return ResourceManager.GetString("Step09msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg004() As String
            Get
                Return ResourceManager.GetString("Step09msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg005() As String
            Get
                Return ResourceManager.GetString("Step09msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg006() As String
            Get
                Return ResourceManager.GetString("Step09msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg007() As String
            Get
                Return ResourceManager.GetString("Step09msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg008() As String
            Get
                Return ResourceManager.GetString("Step09msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg009() As String
            Get
                Return ResourceManager.GetString("Step09msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg010() As String
            Get
                Return ResourceManager.GetString("Step09msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step09msg011() As String
            Get
                Return ResourceManager.GetString("Step09msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg001() As String
            Get
                Return ResourceManager.GetString("Step10msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg002() As String
            Get
                Return ResourceManager.GetString("Step10msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg003() As String
            Get
                Return ResourceManager.GetString("Step10msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg004() As String
            Get
                Return ResourceManager.GetString("Step10msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg005() As String
            Get
                Return ResourceManager.GetString("Step10msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg006() As String
            Get
                Return ResourceManager.GetString("Step10msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg007() As String
            Get
                Return ResourceManager.GetString("Step10msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg008() As String
            Get
                Return ResourceManager.GetString("Step10msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg009() As String
            Get
                Return ResourceManager.GetString("Step10msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg010() As String
            Get
                Return ResourceManager.GetString("Step10msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step10msg011() As String
            Get
                Return ResourceManager.GetString("Step10msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg001() As String
            Get
                Return ResourceManager.GetString("Step11msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg002() As String
            Get
                Return ResourceManager.GetString("Step11msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg003() As String
            Get
                Return ResourceManager.GetString("Step11msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg004() As String
            Get
                Return ResourceManager.GetString("Step11msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg005() As String
            Get
                Return ResourceManager.GetString("Step11msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg006() As String
            Get
                Return ResourceManager.GetString("Step11msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg007() As String
            Get
                Return ResourceManager.GetString("Step11msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg008() As String
            Get
                Return ResourceManager.GetString("Step11msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg009() As String
            Get
                Return ResourceManager.GetString("Step11msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg010() As String
            Get
                Return ResourceManager.GetString("Step11msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step11msg011() As String
            Get
                Return ResourceManager.GetString("Step11msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg001() As String
            Get
                Return ResourceManager.GetString("Step12msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg002() As String
            Get
                Return ResourceManager.GetString("Step12msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg003() As String
            Get
                Return ResourceManager.GetString("Step12msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg004() As String
            Get
                Return ResourceManager.GetString("Step12msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg005() As String
            Get
                Return ResourceManager.GetString("Step12msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg006() As String
            Get
                Return ResourceManager.GetString("Step12msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg007() As String
            Get
                Return ResourceManager.GetString("Step12msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg008() As String
            Get
                Return ResourceManager.GetString("Step12msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg009() As String
            Get
                Return ResourceManager.GetString("Step12msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg010() As String
            Get
                Return ResourceManager.GetString("Step12msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step12msg011() As String
            Get
                Return ResourceManager.GetString("Step12msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg001() As String
            Get
                Return ResourceManager.GetString("Step13msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg002() As String
            Get
                Return ResourceManager.GetString("Step13msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg003() As String
            Get
                Return ResourceManager.GetString("Step13msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg004() As String
            Get
                Return ResourceManager.GetString("Step13msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg005() As String
            Get
                Return ResourceManager.GetString("Step13msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg006() As String
            Get
                Return ResourceManager.GetString("Step13msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg007() As String
            Get
                Return ResourceManager.GetString("Step13msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg008() As String
            Get
                Return ResourceManager.GetString("Step13msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg009() As String
            Get
                Return ResourceManager.GetString("Step13msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg010() As String
            Get
                Return ResourceManager.GetString("Step13msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step13msg011() As String
            Get
                Return ResourceManager.GetString("Step13msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg001() As String
            Get
                Return ResourceManager.GetString("Step14msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg002() As String
            Get
                Return ResourceManager.GetString("Step14msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg003() As String
            Get
                Return ResourceManager.GetString("Step14msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg004() As String
            Get
                Return ResourceManager.GetString("Step14msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg005() As String
            Get
                Return ResourceManager.GetString("Step14msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg006() As String
            Get
                Return ResourceManager.GetString("Step14msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg007() As String
            Get
                Return ResourceManager.GetString("Step14msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg008() As String
            Get
                Return ResourceManager.GetString("Step14msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg009() As String
            Get
                Return ResourceManager.GetString("Step14msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg010() As String
            Get
                Return ResourceManager.GetString("Step14msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step14msg011() As String
            Get
                Return ResourceManager.GetString("Step14msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg001() As String
            Get
                Return ResourceManager.GetString("Step15msg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg002() As String
            Get
                Return ResourceManager.GetString("Step15msg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg003() As String
            Get
                Return ResourceManager.GetString("Step15msg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg004() As String
            Get
                Return ResourceManager.GetString("Step15msg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg005() As String
            Get
                Return ResourceManager.GetString("Step15msg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg006() As String
            Get
                Return ResourceManager.GetString("Step15msg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg007() As String
            Get
                Return ResourceManager.GetString("Step15msg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg008() As String
            Get
                Return ResourceManager.GetString("Step15msg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg009() As String
            Get
                Return ResourceManager.GetString("Step15msg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg010() As String
            Get
                Return ResourceManager.GetString("Step15msg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Step15msg011() As String
            Get
                Return ResourceManager.GetString("Step15msg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg001() As String
            Get
                Return ResourceManager.GetString("StepTabmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg002() As String
            Get
                Return ResourceManager.GetString("StepTabmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg003() As String
            Get
                Return ResourceManager.GetString("StepTabmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg004() As String
            Get
                Return ResourceManager.GetString("StepTabmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg005() As String
            Get
                Return ResourceManager.GetString("StepTabmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg006() As String
            Get
                Return ResourceManager.GetString("StepTabmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg007() As String
            Get
                Return ResourceManager.GetString("StepTabmsg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StepTabmsg008() As String
            Get
                Return ResourceManager.GetString("StepTabmsg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DALNELORJPG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DALNELORJPG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg001() As String
            Get
                Return ResourceManager.GetString("Tabmsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg002() As String
            Get
                Return ResourceManager.GetString("Tabmsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg003() As String
            Get
                Return ResourceManager.GetString("Tabmsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg004() As String
            Get
                Return ResourceManager.GetString("Tabmsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg005() As String
            Get
                Return ResourceManager.GetString("Tabmsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tabmsg006() As String
            Get
                Return ResourceManager.GetString("Tabmsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg001() As String
            Get
                Return ResourceManager.GetString("Tracemsg001", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg002() As String
            Get
                Return ResourceManager.GetString("Tracemsg002", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg003() As String
            Get
                Return ResourceManager.GetString("Tracemsg003", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg004() As String
            Get
                Return ResourceManager.GetString("Tracemsg004", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg005() As String
            Get
                Return ResourceManager.GetString("Tracemsg005", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg006() As String
            Get
                Return ResourceManager.GetString("Tracemsg006", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg007() As String
            Get
                Return ResourceManager.GetString("Tracemsg007", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg008() As String
            Get
                Return ResourceManager.GetString("Tracemsg008", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg009() As String
            Get
                Return ResourceManager.GetString("Tracemsg009", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg010() As String
            Get
                Return ResourceManager.GetString("Tracemsg010", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg011() As String
            Get
                Return ResourceManager.GetString("Tracemsg011", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tracemsg012() As String
            Get
                Return ResourceManager.GetString("Tracemsg012", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
