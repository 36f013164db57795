' スタブ: COM の Scripting.FileSystemObject（Microsoft Scripting Runtime）の代わり。
' COM の無い環境で CreateObject("Scripting.FileSystemObject") が作るクラス。
' フォームが呼ぶメンバーだけを持ち、実際のファイルを読み書きする（文字コードはこのPCの既定）。
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    Public Enum IOMode
        ForReading = 1
        ForWriting = 2
        ForAppending = 8
    End Enum

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ''' <summary>
        ''' The fourth argument of the COM method, Format, is absent here, so text is always read
        ''' and written in the encoding AnsiEncoding gives.
        ''' </summary>
        Public Function OpenTextFile(ByVal FileName As String, Optional ByVal IOMode As IOMode = IOMode.ForReading, Optional ByVal Create As Boolean = False) As TextStream
            If IOMode <> IOMode.ForReading AndAlso Not Create AndAlso Not File.Exists(FileName) Then
                Throw New FileNotFoundException(FileName)
            End If
            Select Case IOMode
                Case IOMode.ForReading
                    Return New TextStream(New StreamReader(FileName, AnsiEncoding()))
                Case IOMode.ForAppending
                    Return New TextStream(New StreamWriter(FileName, True, AnsiEncoding()))
                Case Else
                    Return New TextStream(New StreamWriter(FileName, False, AnsiEncoding()))
            End Select
        End Function

        ' このPCの既定の文字コード（UTF-8 の場合は BOM を付けない）
        Private Shared Function AnsiEncoding() As System.Text.Encoding
            Dim enc As System.Text.Encoding = System.Text.Encoding.Default
            Return If(enc.CodePage = 65001, New System.Text.UTF8Encoding(False), enc)
        End Function

    End Class

    Public Class TextStream

        Private reader As TextReader
        Private writer As TextWriter

        Friend Sub New(ByVal r As TextReader)
            reader = r
        End Sub

        Friend Sub New(ByVal w As TextWriter)
            writer = w
        End Sub

        Public Sub Write(ByVal Text As String)
            writer.Write(Text)
        End Sub

        Public Function ReadAll() As String
            Return reader.ReadToEnd()
        End Function

        Public Sub Close()
            If reader IsNot Nothing Then reader.Dispose()
            If writer IsNot Nothing Then writer.Dispose()
        End Sub

    End Class

End Namespace
