''' <summary>
''' The enumerations shared by the whole program, with the standard paper sizes.
''' </summary>
Public Module 宣言

    Public Enum 布種
        無指定
        矢1
        矢2
        矢3
        バーチャート
        バ1矢
        バ2角
        バ3面
        バ4片面
        バ5角矢
        バ6ブロ
    End Enum

    Public Enum 布種_大分類
        工程
        図形
    End Enum

    Public Enum 種作図円形
        円
        引出
    End Enum

    Public Enum 種作図円塗
        白
        黒
        透
    End Enum

    Public Enum 種用紙サイズ
        A4タテ
        A4ヨコ
        A3タテ
        A3ヨコ
        A2タテ
        A2ヨコ
        A1タテ
        A1ヨコ
    End Enum

    Public Enum 種線アプリ選択
        B極細
        B細
        B太
        B点線
        B破線
    End Enum

    ''' <summary>
    ''' The ISO A paper size in mm: タテ is portrait, ヨコ landscape.
    ''' </summary>
    Public Function 標準用紙サイズM(ByVal 用紙 As 種用紙サイズ) As SizeF
        Dim 短辺 As Single
        Dim 長辺 As Single
        Select Case 用紙
            Case 種用紙サイズ.A4タテ, 種用紙サイズ.A4ヨコ
                短辺 = 210 : 長辺 = 297
            Case 種用紙サイズ.A3タテ, 種用紙サイズ.A3ヨコ
                短辺 = 297 : 長辺 = 420
            Case 種用紙サイズ.A2タテ, 種用紙サイズ.A2ヨコ
                短辺 = 420 : 長辺 = 594
            Case Else
                短辺 = 594 : 長辺 = 841
        End Select
        Select Case 用紙
            Case 種用紙サイズ.A4タテ, 種用紙サイズ.A3タテ, 種用紙サイズ.A2タテ, 種用紙サイズ.A1タテ
                Return New SizeF(短辺, 長辺)
            Case Else
                Return New SizeF(長辺, 短辺)
        End Select
    End Function

    ''' <summary>
    ''' The paper less the margins of a new 印刷設定クラス.
    ''' </summary>
    Public Function 標準印刷サイズM(ByVal 用紙 As 種用紙サイズ) As SizeF
        Dim 余白 As New 印刷設定クラス
        Dim 用紙M As SizeF = 標準用紙サイズM(用紙)
        Return New SizeF(用紙M.Width - 余白.帳票設定_用紙の余白左M - 余白.帳票設定_用紙の余白右M,
                         用紙M.Height - 余白.帳票設定_用紙の余白上M - 余白.帳票設定_用紙の余白下M)
    End Function

End Module
