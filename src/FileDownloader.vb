Imports System.ComponentModel
Imports System.Net

Namespace Bn.Classes

    'Descarrega os ficheiros da lista Files, um a um, para a pasta LocalDirectory, com o nome do
    'ficheiro no URL. Trabalha fora do thread do form, para o splash nao bloquear; o evento
    'Completed chega no thread do form depois do ultimo ficheiro, ou do primeiro que falhou (Error).
    Public Class FileDownloader
        Public Event Completed As AsyncCompletedEventHandler
        Public Property SupportsProgress As Boolean
        Public Property LocalDirectory As String
        Public ReadOnly Property Files As New List(Of FileInfo)
        Private WithEvents trabalho As New BackgroundWorker

        Public Sub New(ByVal supportsProgress As Boolean)
            Me.SupportsProgress = supportsProgress
        End Sub

        Public Sub Start()
            trabalho.RunWorkerAsync()
        End Sub

        Private Sub trabalho_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles trabalho.DoWork
            IO.Directory.CreateDirectory(LocalDirectory)
            Using cliente As New WebClient
                For Each ficheiro As FileInfo In Files
                    cliente.DownloadFile(ficheiro.Url, LocalDirectory & ficheiro.Name)
                Next
            End Using
        End Sub

        Private Sub trabalho_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles trabalho.RunWorkerCompleted
            RaiseEvent Completed(Me, New AsyncCompletedEventArgs(e.Error, False, Nothing))
        End Sub

        Public Class FileInfo
            Public ReadOnly Url As String
            Public ReadOnly Name As String

            Public Sub New(ByVal url As String)
                Me.Url = url
                Name = IO.Path.GetFileName(New Uri(url).LocalPath)
            End Sub
        End Class
    End Class
End Namespace
