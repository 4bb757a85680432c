''' <summary>
''' 共通関数
''' </summary>
''' <remarks></remarks>
Public Class cls_PelnotraCommonFunction

    ''' <summary>文字列を Val と同じ読み方で数値に変換します（空文字は0）</summary>
    ''' <param name="strValue">変換する文字列</param>
    ''' <returns>Double [数値]</returns>
    Public Function ValEx(ByVal strValue As String) As Double
        ' Val reads leading numeric text and stops at the first character it cannot use, so
        ' "12.5abc" gives 12.5 and "" gives 0.
        Return Val(strValue)
    End Function

    ''' <summary>ラベルの四隅を丸めた領域を設定します</summary>
    ''' <param name="lbl">対象のラベル</param>
    Public Sub SetRegionToLabel(ByVal lbl As Label)
        '角の丸みの直径
        Const intDiameter As Integer = 10
        Using path As New System.Drawing.Drawing2D.GraphicsPath()
            ' Each corner gets a quarter circle inside a 10 by 10 square, and the arcs are added
            ' clockwise from the top-left, so the lines joining them form the straight edges; for
            ' a 100 by 40 label the right-hand squares start at x 90 and the bottom ones at y 30.
            path.AddArc(0, 0, intDiameter, intDiameter, 180, 90)
            path.AddArc(lbl.Width - intDiameter, 0, intDiameter, intDiameter, 270, 90)
            path.AddArc(lbl.Width - intDiameter, lbl.Height - intDiameter, intDiameter, intDiameter, 0, 90)
            path.AddArc(0, lbl.Height - intDiameter, intDiameter, intDiameter, 90, 90)
            path.CloseFigure()
            lbl.Region = New System.Drawing.Region(path)
        End Using
    End Sub
End Class
