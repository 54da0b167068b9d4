Imports System.IO

'Le e escreve ficheiros .ini ([Seccao] e chave=valor), como o radio.ini.
Public Class IniFile
    Private ReadOnly caminho As String

    Public Sub New(ByVal path As String)
        caminho = path
    End Sub

    'Devolve o valor da chave, ou o default se o ficheiro, a seccao ou a chave nao existirem.
    Public Function GetString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
        If Not File.Exists(caminho) Then Return [default]
        Dim seccao As String = ""
        For Each linha As String In File.ReadAllLines(caminho)
            linha = linha.Trim()
            If linha.StartsWith("[") AndAlso linha.EndsWith("]") Then
                seccao = linha.Substring(1, linha.Length - 2).Trim()
            ElseIf LCase(seccao) = LCase(section) AndAlso linha.Contains("=") Then
                If LCase(linha.Split("="c)(0).Trim()) = LCase(key) Then Return linha.Substring(linha.IndexOf("=") + 1).Trim()
            End If
        Next
        Return [default]
    End Function

    'Muda ou acrescenta a chave na seccao; cria a seccao e o ficheiro se faltarem.
    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim linhas As New List(Of String)
        If File.Exists(caminho) Then linhas.AddRange(File.ReadAllLines(caminho))
        Dim seccao As String = ""
        Dim fim As Integer = -1
        For i As Integer = 0 To linhas.Count - 1
            Dim linha As String = linhas(i).Trim()
            If linha.StartsWith("[") AndAlso linha.EndsWith("]") Then
                seccao = linha.Substring(1, linha.Length - 2).Trim()
            ElseIf LCase(seccao) = LCase(section) AndAlso linha.Contains("=") AndAlso LCase(linha.Split("="c)(0).Trim()) = LCase(key) Then
                linhas(i) = key & "=" & value
                File.WriteAllLines(caminho, linhas)
                Exit Sub
            End If
            If LCase(seccao) = LCase(section) AndAlso linha <> "" Then fim = i
        Next
        If fim = -1 Then
            linhas.Add("[" & section & "]")
            fim = linhas.Count - 1
        End If
        linhas.Insert(fim + 1, key & "=" & value)
        File.WriteAllLines(caminho, linhas)
    End Sub
End Class
