' Designer half of the main form that releases its component container on disposal, declares
' several labels plus private search, paging and download state, and shares one WebClient whose
' progress and completion events are wired once when the form is constructed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, when disposing is True, not
            ' during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_feedbackdescr As System.Windows.Forms.Label
    Friend WithEvents lbl_seachbysong As System.Windows.Forms.Label
    Friend WithEvents lblemail2 As System.Windows.Forms.Label
    Friend WithEvents lbl_status2 As System.Windows.Forms.Label
    Friend WithEvents lbl_playing As System.Windows.Forms.Label

    Private searchstr As String
    Private atocar As String
    Private stringactual As String
    Private pagina As Integer = 1
    Private numero As Long
    Private source1 As String
    Private source2 As String
    Private source3 As String
    ''' <summary>
    ''' One client serves the whole form, so every download through it reports to the same handlers.
    ''' </summary>
    Private client As New System.Net.WebClient


    Private downloadstatus As Integer
    Private mode As Integer = 0
    Private notify As Integer

    Public Sub New()
        InitializeComponent()
        ' Handlers are added once per form instance, after InitializeComponent has built the
        ' controls.
        AddHandler client.DownloadProgressChanged, AddressOf client_DownloadProgressChanged
        AddHandler client.DownloadFileCompleted, AddressOf client_DownloadFileCompleted
    End Sub

End Class
