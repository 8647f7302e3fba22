' Declares the designer half of a Windows Forms form: its labels, timer, group box and three check
' boxes, plus layout offsets, paired combo-box index constants and public fields for settings,
' master tables and helper objects. No methods appear here, so all of this state is read and
' written by code in the other part of the partial class. The single, From and To index sets
' follow one fixed numbering rule, so editing one set means editing the other two.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblProgramID As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The three check boxes are independent options, so any combination, including none, can be
    ''' selected at once.
    ''' </summary>
    Friend WithEvents chk受領書 As System.Windows.Forms.CheckBox
    Friend WithEvents chk納品書 As System.Windows.Forms.CheckBox
    Friend WithEvents chk控え As System.Windows.Forms.CheckBox

    '*****************************************************************************************
    '*　プロジェクト名　：　帳票出力機能
    '*　クラス名　　　　：　H0509(H0509YS)
    '*******************************************************************************

    '定数宣言
    Private Const C_Top_A As Integer = 28
    ''' <summary>
    ''' The left offsets rise in order, and both A to B and D to E span 183, so moving one value
    ''' breaks that equal spacing.
    ''' </summary>
    Private Const C_Left_A As Integer = 152
    Private Const C_Left_B As Integer = 335
    Private Const C_Left_C As Integer = 355
    Private Const C_Left_D As Integer = 387
    Private Const C_Left_E As Integer = 570

    '定数(コンボボックスのインデックスを使う得意先マスタ)
    Public Const C_店舗 As Integer = 1
    Public Const C_年月 As Integer = 2
    Public Const C_日付 As Integer = 3
    Public Const C_大分 As Integer = 4
    Public Const C_分類 As Integer = 5
    Public Const C_部門 As Integer = 6
    Public Const C_仕入先 As Integer = 7
    Public Const C_メーカー As Integer = 8
    Public Const C_商品 As Integer = 9
    Public Const C_得意先 As Integer = 10
    Public Const C_担当者 As Integer = 11
    ''' <summary>
    ''' This value is far outside the 1 to 26 range of the other indexes and has no From or To
    ''' partner below.
    ''' </summary>
    Public Const C_担当者変更 As Integer = 91
    Public Const C_クラス As Integer = 12
    Public Const C_委託 As Integer = 13
    Public Const C_レポート As Integer = 14
    Public Const C_レジ As Integer = 15
    Public Const C_品番 As Integer = 16
    Public Const C_カラー As Integer = 17
    Public Const C_サイズ As Integer = 18
    Public Const C_季節 As Integer = 19
    Public Const C_年月日 As Integer = 20

    ''' <summary>
    ''' Indexes 21 to 24 are not defined, so the next entries jump to 25 and 26.
    ''' </summary>
    Public Const C_カラー名称 As Integer = 25
    Public Const C_サイズ名称 As Integer = 26

    '定数(コンボボックスのインデックスを使う得意先マスタFrom)
    Public Const C_店舗F As Integer = 1
    ''' <summary>
    ''' Each From index is 2n-1, where n is the matching single index, so 年月 (2) gives 3 and 年月日
    ''' (20) gives 39.
    ''' </summary>
    Public Const C_年月F As Integer = 3
    Public Const C_日付F As Integer = 5
    Public Const C_大分F As Integer = 7
    Public Const C_分類F As Integer = 9
    Public Const C_部門F As Integer = 11
    Public Const C_仕入先F As Integer = 13
    Public Const C_メーカーF As Integer = 15
    Public Const C_商品F As Integer = 17
    Public Const C_得意先F As Integer = 19
    Public Const C_担当者F As Integer = 21
    Public Const C_クラスF As Integer = 23
    Public Const C_委託F As Integer = 25
    Public Const C_レポートF As Integer = 27
    Public Const C_レジF As Integer = 29
    Public Const C_品番F As Integer = 31
    Public Const C_カラーF As Integer = 33
    Public Const C_サイズF As Integer = 35
    Public Const C_季節F As Integer = 37
    Public Const C_年月日F As Integer = 39

    ''' <summary>
    ''' The rule holds across the gap: カラー名称 (25) gives 2×25-1 = 49.
    ''' </summary>
    Public Const C_カラー名称F As Integer = 49
    Public Const C_サイズ名称F As Integer = 51

    '定数(コンボボックスのインデックスを使う得意先マスタTo)
    Public Const C_店舗T As Integer = 2
    ''' <summary>
    ''' Each To index is 2n, one above its From partner, so 年月 (2) gives 4 and 年月日 (20) gives 40,
    ''' which makes every From and To pair adjacent.
    ''' </summary>
    Public Const C_年月T As Integer = 4
    Public Const C_日付T As Integer = 6
    Public Const C_大分T As Integer = 8
    Public Const C_分類T As Integer = 10
    Public Const C_部門T As Integer = 12
    Public Const C_仕入先T As Integer = 14
    Public Const C_メーカーT As Integer = 16
    Public Const C_商品T As Integer = 18
    Public Const C_得意先T As Integer = 20
    Public Const C_担当者T As Integer = 22
    Public Const C_クラスT As Integer = 24
    Public Const C_委託T As Integer = 26
    Public Const C_レポートT As Integer = 28
    Public Const C_レジT As Integer = 30
    Public Const C_品番T As Integer = 32
    Public Const C_カラーT As Integer = 34
    Public Const C_サイズT As Integer = 36
    Public Const C_季節T As Integer = 38
    Public Const C_年月日T As Integer = 40

    ''' <summary>
    ''' サイズ名称 (26) gives 52, the highest index in the three sets.
    ''' </summary>
    Public Const C_カラー名称T As Integer = 50
    Public Const C_サイズ名称T As Integer = 52


    '画面表示項目数－１

    '構造体宣言
    Public gudtMyIni As XmlData

    '項目(主にフリー入力する項目)

    '各種テーブル配列
    ''' <summary>
    ''' These objects start as Nothing and stay that way until they are assigned. Any member access
    ''' on one of them before then throws a NullReferenceException.
    ''' </summary>
    Public gobjTanto As clsTANTO.mclsTANTO
    Public gobjTenpo As clsTENPO.mclsTENPO
    Public gobjTaxmf As clsTAXMF.mclsTAXMF

    '日付処理クラス用配列

    '構造体宣言
    Public gudtSystmInfo As clsSYSTM.mclsSYSTM.Data

    '各種テーブル配列
    Public gdtbTenpo As DataTable
    ''' <summary>
    ''' Every DataTable field starts as Nothing until it is assigned, so reading rows or columns
    ''' before loading throws a NullReferenceException.
    ''' </summary>
    Public gdtbDbnri As DataTable
    Public gdtbBunri As DataTable
    Public gdtbBumon As DataTable
    Public gdtbSiire As DataTable
    Public gdtbMaker As DataTable
    Public gdtbTanto As DataTable
    Public gdtbSyohn As DataTable
    Public gdtbKmf As DataTable
    Public gdtbClass As DataTable
    Public gdtbHinban As DataTable
    Public gdtbColor As DataTable
    Public gdtbSize As DataTable
    Public gdtbKisetu As DataTable
    Public gdtbTani As DataTable

    ''' <summary>
    ''' These numeric settings default to 0 until assigned, so code that reads them early sees 0
    ''' rather than an error.
    ''' </summary>
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gintIni端末 As Integer
    Public glngIni担当者 As Long
    Public gintIni担当Level As Integer
    Public gintIni処理店舗 As Integer
    Public gintIni週開始曜日 As Integer
    ''' <summary>
    ''' The flag starts as False, as every Boolean field does until it is set.
    ''' </summary>
    Private mblnCopyFromTo As Boolean

    'フォーカス管理
    Private mtxtBoxFirst As NnsTextBox.NnsTextBox
    Private mtxtBoxLast As NnsTextBox.NnsTextBox


    '店舗毎商品マスター
    Public gintSyohnTenpoLock As Integer

    '敬称

    'デバッグ用メッセージ

    'リスト表示抑止
    Public Const C_NM_NG As String = "未登録"

End Class
