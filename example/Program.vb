''' <summary>
''' テンキーパネルを呼び出す側の例：開いて、結果を1行表示します
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim dia As New Dia_TenKey
        dia.AppTitle = "Example"
        '第1引数でタイプを指定します（整数7桁 または 小数1桁）
        If args.Length > 0 Then dia.TYPE = [Enum].Parse(GetType(Dia_TenKey.TENKEY_TYPE), args(0))
        ' ShowDialog blocks until the panel closes, so 確定 and Num are read only after the user
        ' chooses or closes.
        dia.ShowDialog()
        Console.WriteLine("確定=" & dia.確定 & " Num=" & dia.Num)
    End Sub
End Module
