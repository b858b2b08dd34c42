' Startup form that shows the program's file version and a fixed notice, then lets the user
' continue or quit. A shared default instance lets other code reach the form as in VB6, and it is
' rebuilt whenever it is missing or disposed. The Load handler fills both labels, the Next button
' closes only this form, and the Exit button ends the whole process.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class FRMAvvioCalcoli
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As FRMAvvioCalcoli
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' The flag is true only while the DefInstance getter is running the constructor, so
            ' that instance becomes the default; otherwise only a form that is the assembly's
            ' entry-point type claims the slot.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' The empty Catch absorbs the null dereference when the assembly has no entry
                ' point.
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
    'To maintain compatibility with VB6, the form has a default instance.
    Public Shared Property DefInstance() As FRMAvvioCalcoli
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised just around the constructor call so that New stores the new
                ' instance as the default.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FRMAvvioCalcoli
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FRMAvvioCalcoli)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
    Private Sub CmdAvanti_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdAvanti.Click
        ' Closing returns control to whoever showed the form instead of ending the program.
        Me.Close()
    End Sub
    Private Sub cmdesci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdEsci.Click
        End
    End Sub
    Private Sub FRMAvvioCalcoli_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim myVersionInfo As FileVersionInfo
        Try
            ' Any failure reading the file version is swallowed, and the version label keeps its
            ' designer text.
            myVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
            ' Str puts a leading space before non-negative numbers, so version 2.1 shows as
            ' "Versione  n. 2. 1".
            Me.EtiVersione.Text = "Versione  n." + Str(myVersionInfo.FileMajorPart) + "." + Str(myVersionInfo.FileMinorPart)
        Catch
        End Try

        ' This first assignment replaces the label's designer text, and each later line appends to
        ' it.
        Me.EtiNotifica.Text = "Il presente programma  effettua il calcolo " & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "di una trasmissione di potenza mediante cinghie trapezoidali. " & vbCrLf & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "Ha solo scopo didattico, i risultati devono ritenersi solo indicativi." & vbCrLf & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "L'autore non risponde in alcun caso per gli eventuali danni " & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "(interruzione dell'attività, perdita di informazione o d'altra perdita economica)" & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "conseguenti all'uso programma." & vbCrLf & vbCrLf & vbCrLf
        Me.EtiNotifica.Text = Me.EtiNotifica.Text & _
                "Versione di prova, non defintiva."
    End Sub
End Class
