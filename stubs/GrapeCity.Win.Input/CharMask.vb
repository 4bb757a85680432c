' 代替品（stubs/）: 市販の GrapeCity.Win.Input の Container と CharMask を置き換えるもの。
' Dia_TenKey が呼ぶメンバだけを持ちます。

''' <summary>コントロールを載せるだけのコンテナ</summary>
Public Class Container
    Inherits Panel
End Class

''' <summary>
''' Value の文字を InputBox に1文字ずつ表示し、LiteralBox の文字をその位置に挟むコントロール
''' </summary>
Public Class CharMask
    Inherits Control
    Implements ISupportInitialize

#Region "メンバ変数"
    Private m_CharBoxes As New CharBoxCollection(New CharBox() {})
    Private m_Value As String = ""
#End Region

#Region "プロパティ（Property）"
    ''' <summary>文字ボックスの並び</summary>
    Public Property CharBoxes() As CharBoxCollection
        Get
            Return m_CharBoxes
        End Get
        Set(ByVal value As CharBoxCollection)
            m_CharBoxes = value
            Invalidate()
        End Set
    End Property

    ''' <summary>文字ボックスの並びの水平位置</summary>
    Public Property CharBoxHAlign() As AlignHorizontal

    ''' <summary>文字ボックスの並びの垂直位置</summary>
    Public Property CharBoxVAlign() As AlignVertical

    ''' <summary>書式（設定されたまま保持します）</summary>
    Public Property Format() As String

    ''' <summary>入力方向（RightToLeft なら右詰め）</summary>
    Public Property InputDirection() As CharMaskInputDirection

    ''' <summary>入力値。InputBox の数より長い値は受け付けず、元の値のままです</summary>
    Public Property Value() As String
        Get
            Return m_Value
        End Get
        Set(ByVal value As String)
            If value.Length > InputBoxCount Then Exit Property
            m_Value = value
            Invalidate()
        End Set
    End Property

    ''' <summary>InputBox の数（Value の最大文字数）</summary>
    Private ReadOnly Property InputBoxCount() As Integer
        Get
            Return m_CharBoxes.OfType(Of InputBox)().Count()
        End Get
    End Property
#End Region

#Region "ISupportInitialize"
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        Invalidate()
    End Sub
#End Region

#Region "描画"
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Const flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding
        'ボックスの大きさはフォントから決めます
        Dim inputWidth As Integer = TextRenderer.MeasureText("0", Font, Size.Empty, flags).Width + 4
        ' Box widths come only from the font and each LiteralBox's text, and InputBox outlines use
        ' a system pen, so the size and border held by each box are ignored in this stub, whereas
        ' the library draws each box with its own size and border.
        Dim widths As List(Of Integer) = m_CharBoxes.Select(Function(box) If(TypeOf box Is LiteralBox, TextRenderer.MeasureText(CType(box, LiteralBox).Text, Font, Size.Empty, flags).Width, inputWidth)).ToList()
        Dim height As Integer = Font.Height + 4
        Dim x As Integer = (ClientSize.Width - widths.Sum()) * CharBoxHAlign \ 2
        Dim y As Integer = (ClientSize.Height - height) * CharBoxVAlign \ 2
        '右詰めなら、値の最後の文字が最後の InputBox に入ります
        Dim index As Integer = If(InputDirection = CharMaskInputDirection.RightToLeft, m_Value.Length - InputBoxCount, 0)
        For i As Integer = 0 To m_CharBoxes.Count - 1
            Dim rect As New Rectangle(x, y, widths(i), height)
            Dim text As String
            If TypeOf m_CharBoxes(i) Is LiteralBox Then
                text = CType(m_CharBoxes(i), LiteralBox).Text
            Else
                text = If(index >= 0 AndAlso index < m_Value.Length, m_Value(index).ToString(), "")
                index += 1
                e.Graphics.DrawRectangle(SystemPens.ActiveBorder, rect.X, rect.Y, rect.Width - 1, rect.Height - 1)
            End If
            TextRenderer.DrawText(e.Graphics, text, Font, rect, ForeColor, flags)
            x += widths(i)
        Next
    End Sub
#End Region
End Class
