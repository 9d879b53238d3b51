Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.選擇詞句記錄檔_編輯程式__64位元_.Form1
        End Sub
    End Class
End Namespace
