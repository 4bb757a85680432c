' 代替品（stubs/）: 市販の GrapeCity.Win.Input の文字ボックス類を置き換えるもの。
' Dia_TenKey が呼ぶメンバだけを持ち、デザイナーの設定値は受け取ったまま保持します。

#Region "列挙型（Enum）"
''' <summary>罫線の種類（値は保持するだけ）</summary>
Public Enum LineStyle
    None = 0
End Enum

''' <summary>文字ボックスの種類（値は保持するだけ）</summary>
Public Enum CharBoxStyle
    None = 0
End Enum

''' <summary>水平方向の配置</summary>
Public Enum AlignHorizontal
    Left = 0
    Center
    Right
End Enum

''' <summary>垂直方向の配置</summary>
Public Enum AlignVertical
    Top = 0
    Middle
    Bottom
End Enum

''' <summary>入力方向</summary>
Public Enum CharMaskInputDirection
    LeftToRight = 0
    RightToLeft
End Enum
#End Region

''' <summary>罫線（種類と色）</summary>
Public Class Line
    Private m_Style As LineStyle
    Private m_Color As Color

    Public Sub New(ByVal style As LineStyle, ByVal color As Color)
        m_Style = style
        m_Color = color
    End Sub
End Class

''' <summary>文字ボックスの四辺の罫線</summary>
Public Class CharBoxBorder
    Private m_Lines() As Line

    Public Sub New(ByVal left As Line, ByVal top As Line, ByVal right As Line, ByVal bottom As Line)
        m_Lines = New Line() {left, top, right, bottom}
    End Sub
End Class

''' <summary>CharMask の文字ボックス1つ分</summary>
Public MustInherit Class CharBox
    Private m_Settings() As Object

    ''' <summary>デザイナーが書き出した設定値をそのまま保持します</summary>
    Protected Sub New(ByVal ParamArray settings() As Object)
        ' The values are stored and never read again, so the size, colours, border, margins and
        ' alignment given by the designer do not change how CharMask draws its boxes in this stub,
        ' unlike the library, where these settings shape each box.
        m_Settings = settings
    End Sub
End Class

''' <summary>数値を1文字入力するボックス</summary>
Public Class InputBox
    Inherits CharBox

    Public Sub New()
    End Sub

    Public Sub New(ByVal visible As Boolean, ByVal size As Size, ByVal backColor As Color, ByVal foreColor As Color, ByVal style As CharBoxStyle, ByVal margin As Padding, ByVal padding As Padding, ByVal border As CharBoxBorder, ByVal tag As Object, ByVal hAlign As AlignHorizontal, ByVal vAlign As AlignVertical)
        MyBase.New(visible, size, backColor, foreColor, style, margin, padding, border, tag, hAlign, vAlign)
    End Sub
End Class

''' <summary>固定の文字（"," など）を表示するボックス</summary>
Public Class LiteralBox
    Inherits CharBox

    Private m_Text As String

    Public Sub New(ByVal text As String)
        m_Text = text
    End Sub

    Public Sub New(ByVal visible As Boolean, ByVal size As Size, ByVal backColor As Color, ByVal foreColor As Color, ByVal style As CharBoxStyle, ByVal margin As Padding, ByVal padding As Padding, ByVal border As CharBoxBorder, ByVal tag As Object, ByVal hAlign As AlignHorizontal, ByVal vAlign As AlignVertical, ByVal text As String)
        MyBase.New(visible, size, backColor, foreColor, style, margin, padding, border, tag, hAlign, vAlign)
        m_Text = text
    End Sub

    ''' <summary>表示する固定の文字</summary>
    Public ReadOnly Property Text() As String
        Get
            Return m_Text
        End Get
    End Property
End Class

''' <summary>文字ボックスの並び</summary>
Public Class CharBoxCollection
    Inherits System.Collections.ObjectModel.Collection(Of CharBox)

    Public Sub New(ByVal boxes() As CharBox)
        For Each box As CharBox In boxes
            Add(box)
        Next
    End Sub
End Class
