''' <summary>
''' Appends one timestamped line to a text log file and creates the folder first if it is missing;
''' any exception inside the Try is swallowed, and the writer and stream are closed in Finally.
''' </summary>
Public Class Class99log
    ''' <summary>
    ''' ログ出力メソッド
    ''' </summary>
    ''' <param name="pstrFilePath">ファイル出力場所</param>
    ''' <param name="pstrMsg">出力メッセージ</param>
    ''' <param name="pstrFileName">出力ファイル名</param>

    Public Shared Sub LogTextLogWrite(ByVal pstrFilePath As String, _
                                 ByVal pstrMsg As String, _
                                 ByVal pstrFileName As String)

        Dim Wk As String = String.Empty

        Dim fs As System.IO.FileStream = Nothing
        Dim sw As System.IO.StreamWriter = Nothing

        Try
            '指定したディレクトリが存在しない場合
            If Not System.IO.Directory.Exists(pstrFilePath) Then
                'ディレクトリ作成
                System.IO.Directory.CreateDirectory(pstrFilePath)
            End If

            ' OpenOrCreate with Write access keeps existing content, and the seek below moves to
            ' the end, so each call appends instead of overwriting from the start.
            fs = New System.IO.FileStream(pstrFilePath & "\" & pstrFileName, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write)
            sw = New System.IO.StreamWriter(fs)

            ' The line is the current time as text, a tab, then the message in brackets, e.g.
            ' time<TAB>[ started ].
            Wk = CStr(Now) & Chr(9) & "[ " & pstrMsg & " ]"

            'ファイルの最後から追記できるようファイルポインタを移動
            sw.BaseStream.Seek(0, System.IO.SeekOrigin.End)

            sw.WriteLine(Wk)
            sw.Flush()

        Catch ex As Exception

        Finally

            '解放処理
            If Not IsNothing(sw) Then
                sw.Close()
                sw = Nothing
            End If

            '解放処理
            If Not IsNothing(fs) Then
                fs.Close()
                fs = Nothing
            End If
        End Try
    End Sub
End Class
