' Shows a modal numeric keypad dialog that builds a number in a GrapeCity character-box control
' and returns it to the caller. The caller sets AppTitle and TYPE before showing the form, because
' the Load handler reads them to lay out the boxes. Digit buttons rewrite cha_Num.Value on each
' press. Select stores the converted value and the confirm flag, and Close clears both. The caller
' reads Num and 確定 after the form closes. F1, F12 and Esc map onto the two buttons.
Imports System.ComponentModel
Imports GrapeCity.Win.Input

Public Class Dia_TenKey

#Region "メンバ構造体"
    ''' <summary>
    ''' Holds all per-dialog state; bln小数 only has meaning in 小数1桁 mode, where it records whether
    ''' the decimal point has already been entered.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    Private Structure STRUCT_LOCAL
        ''' <summary>アプリケーション・タイトル</summary>
        Public strAppTitle As String
        ''' <summary>テンキーパネルにて取得する数値</summary>
        Public dblNum As Double
        ''' <summary>テンキーパネルにて確定ボタンを押されたかチェック [true:確定 ]</summary>
        Public bln確定 As Boolean
        ''' <summary>テンキーのタイプ</summary>
        Public intType As TENKEY_TYPE
        ''' <summary>数値入力の時、小数点が入力された</summary> 
        Public bln小数 As Boolean
    End Structure
#End Region

#Region "列挙型（Enum）"
    ''' <summary>テンキーのタイプ</summary>
    Enum TENKEY_TYPE
        整数7桁 = 0
        小数1桁
    End Enum
#End Region

#Region "プロパティ（Property）"
    ''' <summary>アプリケーション・タイトルを設定します。</summary>
    ''' <value>タイトルを設定</value>
    Public WriteOnly Property AppTitle() As String
        Set(ByVal value As String)
            m_Local.strAppTitle = value
        End Set
    End Property

    ''' <summary>テンキーパネルのタイプを設定します</summary>
    ''' <value>TENKEY_TYPE（整数or小数）</value>
    Public WriteOnly Property TYPE() As TENKEY_TYPE
        Set(ByVal Value As TENKEY_TYPE)
            ' Takes effect only if set before the form loads, since Init_Form picks the box layout
            ' from it once.
            m_Local.intType = Value
        End Set
    End Property

    ''' <summary>テンキーパネルにて取得する数値</summary>
    ''' <returns>Double [数値]</returns>
    ''' <remarks>テンキーで設定された結果を取得します</remarks>
    Public ReadOnly Property Num() As Double
        Get
            Return m_Local.dblNum
        End Get
    End Property

    ''' <summary>テンキーパネルにて確定ボタンを押されたかチェック</summary>
    ''' <returns>Boolean [True:選択ボタンが押された / False:閉じるボタンが押された]</returns>
    ''' <remarks>選択ボタンを押された場合はTrue、閉じるボタンが押された場合は、Falseが返ります</remarks>
    Public ReadOnly Property 確定() As Boolean
        Get
            Return m_Local.bln確定
        End Get
    End Property
#End Region

    Private m_clsICF As New cls_PelnotraCommonFunction

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windowsフォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'ボタンにフォーカスがあっても F1・F12・Esc を Dia_TenKey_KeyDown で受け取ります
        Me.KeyPreview = True
        ' These defaults mean that closing the form by any path other than the two buttons, such
        ' as the title-bar close, still reports 確定 False and Num 0.
        m_Local.dblNum = 0
        m_Local.bln確定 = False
    End Sub

#Region "内部メソッド(Private)"
    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Init_Form()
        m_clsICF.SetRegionToLabel(lbl_Message)
        lbl_Message.Text = "数字を入力して、【選択(F1)】ボタンをクリックしてください"

        'タイトルの設定
        Me.Text = "テンキーパネル - " & m_Local.strAppTitle

        ' Decimal mode gets five plain input boxes. Every other type value gets seven input boxes
        ' with comma literals after the first and fourth, giving a grouped 7-digit layout.
        Select Case m_Local.intType
            Case TENKEY_TYPE.小数1桁
                With cha_Num
                    .CharBoxes.clear()
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                End With
                m_Local.bln小数 = False
                ' In decimal mode the 00 button is relabelled so btn_Num_Click can recognise it by
                ' its text "." as the decimal-point key.
                Me.btn_00.Text = "."
            Case Else
                With cha_Num
                    .CharBoxes.clear()
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '文字	","
                    .CharBoxes.Add(New LiteralBox(","))
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '文字	","
                    .CharBoxes.Add(New LiteralBox(","))
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                    '先頭文字	数値
                    .CharBoxes.Add(New InputBox())
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Receives keys even while a button has focus because KeyPreview is set in the constructor;
    ''' F12 and Escape both cancel.
    ''' </summary>
    Private Sub Dia_TenKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1 '選択
                Me.btn_選択.PerformClick()
            Case Keys.F12 '閉じる
                Me.btn_閉じる.PerformClick()
            Case Keys.Escape '閉じる
                Me.btn_閉じる.PerformClick()
        End Select
    End Sub
    Private Sub Dia_TenKey_Load(sender As Object, e As EventArgs) Handles Me.Load
        'フォームの初期設定
        Init_Form()
    End Sub
#End Region

#Region "ボタンイベント"
    Private Sub btnFunction_Click(sender As Object, e As System.EventArgs) Handles btn_選択.Click, btn_閉じる.Click
        ' Dispatches on the sender's Name, so each handled button must keep a distinct Name.
        With (sender)
            Select Case .name
                Case Me.btn_選択.Name
                    m_Local.bln確定 = True
                    ' The displayed text is converted to a Double with ValEx and kept for the
                    ' caller through Num.
                    m_Local.dblNum = m_clsICF.ValEx(cha_Num.Value)
                    Me.Close()
                Case Me.btn_閉じる.Name
                    m_Local.bln確定 = False
                    m_Local.dblNum = 0
                    Me.Close()
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Each press rebuilds the whole value from the current text plus the button text rather than
    ''' appending a character.
    ''' </summary>
    Private Sub btn_Num_Click(sender As System.Object, e As System.EventArgs) Handles btn_00.Click, btn_8.Click, btn_7.Click, btn_6.Click, btn_5.Click, btn_4.Click, btn_3.Click, btn_2.Click, btn_1.Click, btn_0.Click, btn_9.Click
        Dim btn As Button = CType(sender, Button)

        With cha_Num
            Select Case m_Local.intType
                Case TENKEY_TYPE.小数1桁
                    If btn.Text = "." Then
                        If Not m_Local.bln小数 Then
                            ' Pressing "." once turns, for example, "12" into "12.0" and sets the
                            ' flag, so later presses of "." do nothing.
                            .Value = m_clsICF.ValEx(.Value & ".0").ToString("0.0")
                            m_Local.bln小数 = True
                        End If
                    Else
                        If Not m_Local.bln小数 Then
                            ' Before the point, digits append to the integer part: "12" plus "3"
                            ' becomes 123, formatted with "#" back to "123".
                            .Value = m_clsICF.ValEx(.Value & btn.Text).ToString("#")
                        Else
                            ' After the point, the value is cut to its integer part before the new
                            ' digit is added, so there is only ever one decimal digit. For
                            ' example, "12.5" plus "7" becomes "12" and then "12.7", replacing the
                            ' digit rather than extending it.
                            .Value = Fix(.Value)
                            .Value = m_clsICF.ValEx(.Value & "." & btn.Text).ToString("0.0")
                        End If
                    End If
                Case Else
                    ' Integer mode appends the button text to the current value and reformats it
                    ' with "#", as in the pre-point decimal case.
                    .Value = m_clsICF.ValEx(.Value & btn.Text).ToString("#")
            End Select
        End With
    End Sub

    Private Sub btn_Clr_Click(sender As System.Object, e As System.EventArgs) Handles btn_Clr.Click
        With cha_Num
            Select Case m_Local.intType
                Case TENKEY_TYPE.小数1桁
                    .Value = 0
                    ' Clearing the flag lets the next "." press add a decimal point again; without
                    ' it, the cleared value could never get a fraction.
                    m_Local.bln小数 = False
                Case Else
                    .Value = 0
            End Select
        End With
    End Sub
#End Region
End Class
