Option Strict Off
Option Explicit On
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    '________________________ variables generales__________________________________

    Dim data_array(40) As Short 'arreglo de datos 
    ''' <summary>
    ''' VB array bounds are upper bounds, so this holds indices 0 through 320, or 321 flags.
    ''' data_array likewise holds 0 through 40.
    ''' </summary>
    Dim bit_array(320) As Boolean

    'variable para programar leyenda de puertos 
    Dim m_ModemPort As Integer = 1

    'vars for communications.
    Public m_CommPort As New Rs232
    ''' <summary>
    ''' With no type given and Option Strict Off, this is an Object. Uses of it are late bound.
    ''' </summary>
    Public baud_rate = 9600
    ''' <summary>
    ''' This is also an Object. It holds a four-character string, not a number.
    ''' </summary>
    Public code = "0000"

    ''' <summary>
    ''' Windows Forms and ActiveX controls such as MSComm1 need a single-threaded apartment. Without
    ''' this attribute they can fail at start-up.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' This blocks until the form closes, so code after it runs only at shutdown.
        Application.Run(New Form1())
    End Sub

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        ' Only one form becomes the default instance. Once it is set, later instances leave it
        ' alone.
        If m_vb6FormDefInstance Is Nothing Then
            ' When the default instance itself is being built, it claims the slot directly.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer. Then the component list must not be
        ' touched, but the base call still runs.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    ''' <summary>
    ''' This Windows Forms timer raises Tick on the UI thread, so a slow serial read in its handler
    ''' freezes the form.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents status As System.Windows.Forms.TextBox
    Public WithEvents read_panel_once As System.Windows.Forms.Button
#End Region

End Class
