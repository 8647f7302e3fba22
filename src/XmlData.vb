''' <summary>
''' The settings file INI\H0509YS_売上伝票印刷.xml: one line of 15 comma-separated fields for the
''' title and for each condition row (see sub各項目定義変換処理).
''' </summary>
Public Class XmlData
    Public Xmlタイトル As String
    Public Xml店舗 As String
    Public Xml年月 As String
    Public Xml日付 As String
    Public Xml大分類 As String
    Public Xml分類 As String
    Public Xml部門 As String
    Public Xml仕入先 As String
    Public Xmlメーカー As String
    Public Xml商品 As String
    Public Xml得意先 As String
    Public Xml担当者 As String
    Public Xmlクラス As String
    Public Xml委託 As String
    Public Xmlレポート As String
    Public Xmlレジ As String
    Public Xml品番 As String
    Public Xmlカラー As String
    Public Xmlサイズ As String
    Public Xml季節 As String
    Public Xml年月日 As String
End Class
