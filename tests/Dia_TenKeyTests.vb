''' <summary>
''' 呼び出し側と同じ使い方（作成・TYPE 設定・表示・ボタン押下）で Dia_TenKey を確かめます
''' </summary>
Public Class Dia_TenKeyTests

#Region "内部メソッド(Private)"
    ''' <summary>
    ''' Show is used rather than ShowDialog so that the call returns and the test can press buttons
    ''' on a visible form; a test that does not close the panel by pressing a button closes it
    ''' itself.
    ''' </summary>
    Private Shared Function 開く(ByVal type As Dia_TenKey.TENKEY_TYPE) As Dia_TenKey
        Dim dia As New Dia_TenKey
        dia.AppTitle = "テスト"
        dia.TYPE = type
        dia.Show()
        Return dia
    End Function

    Private Shared Sub 押す(ByVal dia As Dia_TenKey, ByVal ParamArray names() As String)
        For Each name As String In names
            ' Find also searches nested controls and the first match is used; a name that is not
            ' found gives an empty array, and indexing it throws. PerformClick raises Click only
            ' when the button can be selected, which is why the form is shown first.
            CType(dia.Controls.Find(name, True)(0), Button).PerformClick()
        Next
    End Sub

    Private Shared Function 入力欄(ByVal dia As Dia_TenKey) As GrapeCity.Win.Input.CharMask
        Return CType(dia.Controls.Find("cha_Num", True)(0), GrapeCity.Win.Input.CharMask)
    End Function
#End Region

#Region "呼び出し側の操作"
    <Fact>
    Public Sub 開くとタイトルとメッセージと小数1桁の配置が設定される()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.小数1桁)
        Assert.Equal("テンキーパネル - テスト", dia.Text)
        Assert.Equal("数字を入力して、【選択(F1)】ボタンをクリックしてください", dia.Controls.Find("lbl_Message", True)(0).Text)
        Assert.Equal(".", dia.Controls.Find("btn_00", True)(0).Text)
        ' CharBoxes counts LiteralBox entries as well as InputBox ones, so this checks the whole
        ' box layout and not only the number of digits.
        Assert.Equal(5, 入力欄(dia).CharBoxes.Count)
        dia.Close()
    End Sub

    <Fact>
    Public Sub 整数7桁で1_2_00を選択すると1200で確定して閉じる()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.整数7桁)
        押す(dia, "btn_1", "btn_2", "btn_00")
        ' Here btn_00 appends two zeros, so the presses give 1, then 12, then 1200.
        Assert.Equal("1200", 入力欄(dia).Value)
        押す(dia, "btn_選択")
        Assert.True(dia.確定)
        Assert.Equal(1200.0, dia.Num)
        ' A form opened with Show is disposed when it closes, so IsDisposed shows that 選択 closed
        ' the panel.
        Assert.True(dia.IsDisposed)
    End Sub

    <Fact>
    Public Sub 小数1桁で12_3の後の5は12_5になる()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.小数1桁)
        押す(dia, "btn_1", "btn_2", "btn_00", "btn_3", "btn_5", "btn_選択")
        Assert.True(dia.確定)
        Assert.Equal(12.5, dia.Num)
    End Sub

    <Fact>
    Public Sub クリアで0になり小数点を再び入力できる()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.小数1桁)
        押す(dia, "btn_1", "btn_00", "btn_3", "btn_Clr")
        Assert.Equal("0", 入力欄(dia).Value)
        押す(dia, "btn_2", "btn_00", "btn_5", "btn_選択")
        Assert.Equal(2.5, dia.Num)
    End Sub

    <Fact>
    Public Sub 数字の後に閉じるとNumは0で確定しない()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.整数7桁)
        押す(dia, "btn_1", "btn_2", "btn_閉じる")
        ' Closing without 選択 leaves 確定 False and Num at 0 even though 12 was typed, so callers
        ' must check 確定.
        Assert.False(dia.確定)
        Assert.Equal(0.0, dia.Num)
        Assert.True(dia.IsDisposed)
    End Sub

    <Theory>
    <InlineData(Keys.F1, True, 18.0)>
    <InlineData(Keys.F12, False, 0.0)>
    <InlineData(Keys.Escape, False, 0.0)>
    Public Sub ボタンにフォーカスがあってもF1で選択_F12とEscで閉じる(ByVal key As Keys, ByVal blnKakutei As Boolean, ByVal dblNum As Double)
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.整数7桁)
        押す(dia, "btn_1", "btn_8")
        'フォーカスのあるコントロールに、キーを押したときと同じ WM_KEYDOWN を渡します
        Dim msg As Message = Message.Create(dia.ActiveControl.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        dia.ActiveControl.WindowTarget.OnMessage(msg)
        Assert.Equal(blnKakutei, dia.確定)
        Assert.Equal(dblNum, dia.Num)
        Assert.True(dia.IsDisposed)
    End Sub
#End Region

#Region "入力の規則"
    <Fact>
    Public Sub 整数7桁は8桁目を受け付けない()
        Dim dia As Dia_TenKey = 開く(Dia_TenKey.TENKEY_TYPE.整数7桁)
        押す(dia, "btn_1", "btn_2", "btn_3", "btn_4", "btn_5", "btn_6", "btn_7", "btn_8")
        ' The eighth press is ignored and the first seven digits stay as they are.
        Assert.Equal("1234567", 入力欄(dia).Value)
        dia.Close()
    End Sub
#End Region
End Class
