Imports System.Reflection

Namespace ZensaZo.About

''' <summary>
''' Holds the text for an About display. The constructor reads assembly attributes once. The Text,
''' Product and Authorization properties format the stored fields on every read, so later calls to
''' the User and Organization setters show up in the next Authorization value.
''' </summary>
Public Class AboutInfo
    Private m_Title As String 'name, product full name
    Private m_Description As String
    Private m_Product As String
    Private m_Copyright As String
    Private m_Version As String 'big and small version
    Private m_User As String
    Private m_Organization As String
    Private m_Image As Image 'product image
    Private m_Icon As Icon
    ''' <summary>
    ''' Built once when the object is created by joining the fixed text with strReleaseDate; the
    ''' Alarm setter replaces the whole string.
    ''' </summary>
    Private m_Alarm As String = "示例工作室制造  " & strReleaseDate

    Private Const TEXT_DECLARE As String = "关于 {0}"
    Private Const PRODUCT_DECLARE As String = "{0}  版本  {1}" + ControlChars.CrLf + "版权所有 {2} 。  保留所有权利"
    ''' <summary>
    ''' User name over organization: "user1" and "PC1" give "user1", CrLf, "PC1".
    ''' </summary>
    Private Const AUTHORIZATION_DECLARE As String = "{0}" + ControlChars.CrLf + "{1}"

    Private mMainForm As Form
    Private mAssemblyNameVersion As ArrayList


    ''' <summary>
    ''' MainForm must not be Nothing, because Initialize calls its GetType.
    ''' </summary>
    Public Sub New(ByVal MainForm As Form)
        mMainForm = MainForm
        Initialize()
    End Sub


    Private Sub Initialize()
        mAssemblyNameVersion = New ArrayList
        Dim t As Type

        Dim a As AssemblyName
        ' Each entry is a two-element String array of name and version, one per referenced
        ' assembly.
        For Each a In Assembly.GetExecutingAssembly().GetReferencedAssemblies()
            mAssemblyNameVersion.Add(New String() {a.Name, a.Version.ToString()})
        Next

        ' Attributes are read from the assembly that defines the main form's type, which need not
        ' be the executing assembly scanned above.
        t = mMainForm.GetType()

        m_Title = DirectCast(t.Assembly.GetCustomAttributes(GetType(AssemblyTitleAttribute), False)(0), AssemblyTitleAttribute).Title

        m_Description = DirectCast(t.Assembly.GetCustomAttributes(GetType(AssemblyDescriptionAttribute), False)(0), AssemblyDescriptionAttribute).Description

        m_Copyright = DirectCast(t.Assembly.GetCustomAttributes(GetType(AssemblyCopyrightAttribute), False)(0), AssemblyCopyrightAttribute).Copyright

        m_Version = t.Assembly.GetName().Version.ToString()

        ' These defaults stand until the User and Organization setters replace them.
        m_User = Environment.UserName
        m_Organization = Environment.MachineName

    End Sub

    Public ReadOnly Property Description() As String
        Get
            Return m_Description
        End Get
    End Property

    Public WriteOnly Property User() As String
        Set(ByVal Value As String)
            m_User = Value
        End Set
    End Property

    Public WriteOnly Property Organization() As String
        Set(ByVal Value As String)
            m_Organization = Value
        End Set
    End Property

    Public Property Image() As Image
        Get
            Return m_Image
        End Get
        Set(ByVal Value As Image)
            m_Image = Value
        End Set
    End Property

    Public Property Icon() As Icon
        Get
            Return m_Icon
        End Get
        Set(ByVal Value As Icon)
            m_Icon = Value
        End Set
    End Property

    Public Property Alarm() As String
        Get
            Return m_Alarm
        End Get
        Set(ByVal Value As String)
            m_Alarm = Value
        End Set
    End Property


    ''' <summary>
    ''' Each element is a String() pair: index 0 is the assembly name and index 1 its version text.
    ''' </summary>
    Public ReadOnly Property AssemblyItems() As Array
        Get
            ' Returns a new array on each call, so callers cannot alter the stored list.
            Return mAssemblyNameVersion.ToArray()
        End Get
    End Property

    Public ReadOnly Property Text() As String
        Get
            Return String.Format(TEXT_DECLARE, m_Title)
        End Get
    End Property

    Public ReadOnly Property Product() As String
        Get
            Return String.Format(PRODUCT_DECLARE, m_Title, m_Version, m_Copyright)
        End Get
    End Property

    Public ReadOnly Property Authorization() As String
        Get
            Return String.Format(AUTHORIZATION_DECLARE, m_User, m_Organization)
        End Get
    End Property

End Class
End Namespace
