''' <summary>
''' Holds one computer's display settings as plain properties: colours, fonts and sizes, speeds,
''' sound and video paths, up to five images and a logo. Most string properties start as empty
''' strings and images as Nothing, so unset values read as defaults; computer, ophHospital and
''' LengthDP have no initializer. Each colour setting is one string, and the read-only parts
''' properties split it on spaces at every read, so callers index the result to reach separate
''' components.
''' </summary>
Public Class dpModel
    Public Property computer As String
    Public Property ophHospital As String
    Public Property dpway As Integer
    Public Property dpdgNum As Integer
    Public Property dpconfig As Integer
    Public Property dpuse As Integer
    Public Property dSpeed As Integer
    Public Property dFont As String = ""
    Public Property dFontSize As String = ""
    Public Property dskin As Integer
    Public Property AneSpeed As Integer '電光掲示の速度
    Public Property fColorR As Integer
    Public Property fColorG As Integer
    Public Property fColorB As Integer
    Public Property infofbold As Integer
    Public Property infofSize As Integer
    Public Property infofont As String = ""
    Public Property boryu As String = ""
    Public Property Sayu As String = ""
    Public Property nameprotect As Integer
    Public Property dgsound As String = ""
    Public Property dgCallUp As String = ""
    Public Property tvVol As String = ""
    ''' <summary>
    ''' Set to 0 explicitly, the same value an Integer gets without an initializer.
    ''' </summary>
    Public Property tvDevice As Integer = 0
    Public Property videofpath As String = ""
    Public Property videofile As String = ""
    Public Property videofpath2 As String = ""
    Public Property videofile2 As String = ""
    Public Property videovoloume As String = ""
    Public Property vimg1 As Image = Nothing
    Public Property vimg2 As Image = Nothing
    Public Property vimg3 As Image = Nothing
    Public Property vimg4 As Image = Nothing
    Public Property vimg5 As Image = Nothing
    Public Property popLocation As Boolean = False
    Public Property logoimg As Image = Nothing
    Public Property dfontsizechg As String = ""
    Public Property dfonthpname As String = ""
    Public Property dfontjinnum As String = ""
    Public Property dfontjintitle As String = ""
    Public Property dfontdnum As String = ""
    Public Property dfontdname As String = ""
    Public Property dfontsayu As String = ""
    Public Property dfontjining As String = ""
    Public Property dfontdaegitext As String = ""
    Public Property dfontdaegimyung As String = ""

    ''' <summary>
    ''' Colour strings hold space-separated components, e.g. "255 128 0" splits into {"255", "128",
    ''' "0"}; an empty string splits into one empty element, so reading index 1 or 2 of its parts
    ''' fails.
    ''' </summary>
    Public Property topBackRGB As String = ""
    Public Property topFCRGB As String = ""
    Public Property PT1_RGB As String = ""
    Public Property PT2_RGB As String = ""
    Public Property PT3_RGB As String = ""
    Public Property PT4_RGB As String = ""
    ''' <summary>
    ''' Also split on spaces by LTFparts, so it follows the same space-separated format as the RGB
    ''' strings.
    ''' </summary>
    Public Property LTF As String = ""
    Public Property bottomBackRGB As String = ""
    Public Property HpName As String = ""
    Public Property dpWayMonitor As String = ""
    Public Property cmbSkin As String = ""
    Public Property imgInterval As Integer
    ''' <summary>
    ''' Nothing until assigned, unlike the string properties above that start empty.
    ''' </summary>
    Public Property LengthDP As String

    ''' <summary>
    ''' Leaves every property at its initializer value or the type default.
    ''' </summary>
    Public Sub New()

    End Sub

    ReadOnly Property TBparts As String()
        Get
            ' Split builds a new array on each read, so changing the returned array never alters
            ' topBackRGB.
            Return topBackRGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property TFparts As String()
        Get
            Return topFCRGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property PT1parts As String()
        Get
            Return PT1_RGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property PT2parts As String()
        Get
            Return PT2_RGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property PT3parts As String()
        Get
            Return PT3_RGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property PT4parts As String()
        Get
            Return PT4_RGB.Split(" "c)
        End Get
    End Property
    ReadOnly Property LTFparts As String()
        Get
            Return LTF.Split(" "c)
        End Get
    End Property
    ReadOnly Property BBparts As String()
        Get
            ' Split runs without options, so doubled spaces give empty entries: "0  0 0" yields
            ' four parts, not three.
            Return bottomBackRGB.Split(" "c)
        End Get
    End Property
End Class
