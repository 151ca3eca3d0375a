''' <summary>
''' One item of the chart: a process bar, a network line or a figure.
''' </summary>
<System.Serializable()>
Public Class 布袋クラス
    Public 布袋ID As Integer
    Public 大分類 As 布種_大分類 = 布種_大分類.工程
    Public 布種類 As 布種 = 布種.無指定
    Public 日時行列範囲くん As New 日時行列範囲クラス
    Public 図形情報くん As New 図形情報クラス

    Public ReadOnly Property ネット線種 As 種線アプリ選択
        Get
            Return 図形情報くん.ネット線種
        End Get
    End Property

    Public ReadOnly Property 枠線種 As 種線アプリ選択
        Get
            Return 図形情報くん.枠線種
        End Get
    End Property

    Public Function 採用ハッチ(ByVal 引親父 As 親父クラス) As ハッチクラス
        Return 引親父.色線文字くん.カラーリスト(図形情報くん.ハッチ種0から9)
    End Function

    Public Function 採用枠線色() As Color
        Return 図形情報くん.枠線色
    End Function
End Class
