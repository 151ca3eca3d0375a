''' <summary>
''' Holds print layout settings that are saved when the object is serialized: paper margins, a
''' weekday hatching switch, position factors for lines and text, and a column range. The scale and
''' ratio fields marked NonSerialized are not stored, so they come back as zero after
''' deserialization.
''' </summary>
<System.Serializable()>
Public Class 印刷設定クラス
    Public 帳票設定_用紙の余白上M As Integer = 15 '用紙上部の余白位置(1mm=6.76pixel)
    Public 帳票設定_用紙の余白下M As Integer = 10 '用紙下部の余白位置
    Public 帳票設定_用紙の余白左M As Integer = 15 '用紙左部の余白位置
    Public 帳票設定_用紙の余白右M As Integer = 10 '用紙右部の余白位置

    Public 詳細曜日ハッチ使う As Boolean = True

    Public 調整線他イチ As Single = 1 '図よりのイチを表に合わせる
    Public 調整線図イチ As Single = 1 '表よりのイチを図に合わせる
    Public 調整字他イチ As Single = 1 '図よりのイチを表に合わせる
    Public 調整字図イチ As Single = 1 '表よりのイチを図に合わせる

    ''' <summary>
    ''' Both column bounds start at -1 until a value is assigned.
    ''' </summary>
    Public 開始列 As Integer = -1
    Public 終了列 As Integer = -1
    Public 判定列にあわせて文字自動縮小 As Boolean = False
    <System.NonSerialized()>
    Public 用紙拡大率 As Decimal '帳票全体の拡大率
    <System.NonSerialized()>
    Public たて拡大率 As Decimal '帳票全体のたて拡大率
    <System.NonSerialized()>
    Public よこ拡大率 As Decimal '帳票全体のよこ拡大率

    <System.NonSerialized()>
    Public 未使用比率 As Decimal '帳票全体の未使用比率
    <System.NonSerialized()>
    Public 文字縮小率 As Decimal 'よこ方向の拡大率
    <System.NonSerialized()>
    Public 印刷比率M2P As Single 'かみの全体幅1mmははがきの何ピクセルに当たるか Single型スペースを節約したい

End Class
