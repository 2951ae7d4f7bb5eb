' Sets up construction, disposal and the shared drawing resources of the datasheet form. The
' constructor builds the designer layout, and Dispose releases the designer's component container.
' Every other field is a GDI+ pen, a font or a helper form, created once for each form instance
' and reached by field name. VB runs field initializers before the constructor body, so all pens,
' fonts and both helper forms already exist when InitializeComponent runs. The ListView and column
' header fields are WithEvents, so handlers anywhere in the partial class can attach to them with
' Handles clauses.
Imports Microsoft.Win32
Imports System.Data.OleDb     ' ADO.NET関連の機能を提供するクラスの宣言
Partial Public Class frmヘロンデータシート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields below have no initializer and start as Nothing, so any code added here
    ''' that touches them must come after InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call; on the finalizer path managed
        ' objects such as the component container must not be touched. components can be Nothing,
        ' hence the check before disposing it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Sits outside the If so the base Form releases its window handle and child controls on
        ' both the explicit and the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListView2's 26 column header fields follow; because each is WithEvents, renaming one breaks
    ''' any Handles clause that names it.
    ''' </summary>
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents 行２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 記号２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 接続辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 実測A辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 実測B辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 実測C辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 実測S２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 実測面積２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents A辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents B辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents C辺２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents S２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 面積２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents A角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents B角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents C角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 接続角度２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents B辺接続角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents C辺接続角２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents AX1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents AY1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents BX1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents BY1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents CX1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents CY1座標２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents 数量表No２ As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView3 As System.Windows.Forms.ListView

    ''' <summary>
    ''' Class-level Dim makes these private fields, and each datasheet gets its own new instance of
    ''' each form, so values read through fＨ入力 belong to that object and not to any other frmヘロン入力.
    ''' </summary>
    Dim fＨ入力 As New frmヘロン入力    '内部変数参照のため
    Dim f反転 As New frm線反転

    ''' <summary>
    ''' Pens are mutable shared objects: changing Width, Color or DashStyle on one of these fields
    ''' changes every later drawing that uses it. The trailing digit in each name matches the width
    ''' passed to the constructor.
    ''' </summary>
    Friend 黒線1 As New Pen(Color.Black, 1)
    Friend 赤線1 As New Pen(Color.Red, 1)
    Friend 青線1 As New Pen(Color.Blue, 1)
    Friend 黄線1 As New Pen(Color.Yellow, 1)
    Friend 緑線1 As New Pen(Color.Green, 1)
    Friend 茶線1 As New Pen(Color.Brown, 1)
    Friend 紫線1 As New Pen(Color.DarkViolet, 1)
    Friend 鼠線1 As New Pen(Color.Gainsboro, 1)
    Friend 金線1 As New Pen(Color.Gold, 1)
    Friend 水線1 As New Pen(Color.Aqua, 1)
    Friend 白線1 As New Pen(Color.White, 1)

    ''' <summary>
    ''' The same eleven colours as the width-1 set, in the same order, at width 2.
    ''' </summary>
    Friend 黒線2 As New Pen(Color.Black, 2)
    Friend 赤線2 As New Pen(Color.Red, 2)
    Friend 青線2 As New Pen(Color.Blue, 2)
    Friend 黄線2 As New Pen(Color.Yellow, 2)
    Friend 緑線2 As New Pen(Color.Green, 2)
    Friend 茶線2 As New Pen(Color.Brown, 2)
    Friend 紫線2 As New Pen(Color.DarkViolet, 2)
    Friend 鼠線2 As New Pen(Color.Gainsboro, 2)
    Friend 金線2 As New Pen(Color.Gold, 2)
    Friend 水線2 As New Pen(Color.Aqua, 2)
    Friend 白線2 As New Pen(Color.White, 2)

    ''' <summary>
    ''' Built exactly like the solid width-1 pens. No DashStyle is set in these initializers, so a
    ''' Dot pen draws a solid line unless its DashStyle is assigned.
    ''' </summary>
    Friend 黒線1Dot As New Pen(Color.Black, 1)
    Friend 赤線1Dot As New Pen(Color.Red, 1)
    Friend 青線1Dot As New Pen(Color.Blue, 1)
    Friend 黄線1Dot As New Pen(Color.Yellow, 1)
    Friend 緑線1Dot As New Pen(Color.Green, 1)
    Friend 茶線1Dot As New Pen(Color.Brown, 1)
    Friend 紫線1Dot As New Pen(Color.DarkViolet, 1)
    Friend 鼠線1Dot As New Pen(Color.Gainsboro, 1)
    Friend 金線1Dot As New Pen(Color.Gold, 1)
    Friend 水線1Dot As New Pen(Color.Aqua, 1)
    Friend 白線1Dot As New Pen(Color.White, 1)

    ''' <summary>
    ''' Also identical to the solid width-1 pens at construction, but they are separate Pen objects,
    ''' so a dash pattern set on one does not affect the Dot or solid pen of the same colour.
    ''' </summary>
    Friend 黒線1DDot As New Pen(Color.Black, 1)
    Friend 赤線1DDot As New Pen(Color.Red, 1)
    Friend 青線1DDot As New Pen(Color.Blue, 1)
    Friend 黄線1DDot As New Pen(Color.Yellow, 1)
    Friend 緑線1DDot As New Pen(Color.Green, 1)
    Friend 茶線1DDot As New Pen(Color.Brown, 1)
    Friend 紫線1DDot As New Pen(Color.DarkViolet, 1)
    Friend 鼠線1DDot As New Pen(Color.Gainsboro, 1)
    Friend 金線1DDot As New Pen(Color.Gold, 1)
    Friend 水線1DDot As New Pen(Color.Aqua, 1)
    Friend 白線1DDot As New Pen(Color.White, 1)

    ''' <summary>
    ''' Sizes are in points, the default unit of this Font constructor. The name encodes the size:
    ''' the number before G is the whole part and the digit after it the tenths, so ﾌｫﾝﾄ29G5 is 29.5
    ''' pt and ﾌｫﾝﾄ10G8 is 10.8 pt. If the family is not installed, System.Drawing substitutes a
    ''' default family rather than throwing.
    ''' </summary>
    Friend ﾌｫﾝﾄ40G As New Font("ＭＳ Ｐゴシック", 40)
    Friend ﾌｫﾝﾄ39G As New Font("ＭＳ Ｐゴシック", 39)
    Friend ﾌｫﾝﾄ38G As New Font("ＭＳ Ｐゴシック", 38)
    Friend ﾌｫﾝﾄ37G As New Font("ＭＳ Ｐゴシック", 37)
    Friend ﾌｫﾝﾄ36G As New Font("ＭＳ Ｐゴシック", 36)
    Friend ﾌｫﾝﾄ35G As New Font("ＭＳ Ｐゴシック", 35)
    Friend ﾌｫﾝﾄ34G As New Font("ＭＳ Ｐゴシック", 34)
    Friend ﾌｫﾝﾄ33G As New Font("ＭＳ Ｐゴシック", 33)
    Friend ﾌｫﾝﾄ32G As New Font("ＭＳ Ｐゴシック", 32)
    Friend ﾌｫﾝﾄ31G As New Font("ＭＳ Ｐゴシック", 31)
    Friend ﾌｫﾝﾄ30G As New Font("ＭＳ Ｐゴシック", 30)
    ''' <summary>
    ''' From 29.5 down to 11 the sizes step by 0.5, so each whole size has a half-size partner just
    ''' above it.
    ''' </summary>
    Friend ﾌｫﾝﾄ29G5 As New Font("ＭＳ Ｐゴシック", 29.5)
    Friend ﾌｫﾝﾄ29G As New Font("ＭＳ Ｐゴシック", 29)
    Friend ﾌｫﾝﾄ28G5 As New Font("ＭＳ Ｐゴシック", 28.5)
    Friend ﾌｫﾝﾄ28G As New Font("ＭＳ Ｐゴシック", 28)
    Friend ﾌｫﾝﾄ27G5 As New Font("ＭＳ Ｐゴシック", 27.5)
    Friend ﾌｫﾝﾄ27G As New Font("ＭＳ Ｐゴシック", 27)
    Friend ﾌｫﾝﾄ26G5 As New Font("ＭＳ Ｐゴシック", 26.5)
    Friend ﾌｫﾝﾄ26G As New Font("ＭＳ Ｐゴシック", 26)
    Friend ﾌｫﾝﾄ25G5 As New Font("ＭＳ Ｐゴシック", 25.5)
    Friend ﾌｫﾝﾄ25G As New Font("ＭＳ Ｐゴシック", 25)
    Friend ﾌｫﾝﾄ24G5 As New Font("ＭＳ Ｐゴシック", 24.5)
    Friend ﾌｫﾝﾄ24G As New Font("ＭＳ Ｐゴシック", 24)
    Friend ﾌｫﾝﾄ23G5 As New Font("ＭＳ Ｐゴシック", 23.5)
    Friend ﾌｫﾝﾄ23G As New Font("ＭＳ Ｐゴシック", 23)
    Friend ﾌｫﾝﾄ22G5 As New Font("ＭＳ Ｐゴシック", 22.5)
    Friend ﾌｫﾝﾄ22G As New Font("ＭＳ Ｐゴシック", 22)
    Friend ﾌｫﾝﾄ21G5 As New Font("ＭＳ Ｐゴシック", 21.5)
    Friend ﾌｫﾝﾄ21G As New Font("ＭＳ Ｐゴシック", 21)
    Friend ﾌｫﾝﾄ20G5 As New Font("ＭＳ Ｐゴシック", 20.5)
    Friend ﾌｫﾝﾄ20G As New Font("ＭＳ Ｐゴシック", 20)
    Friend ﾌｫﾝﾄ19G5 As New Font("ＭＳ Ｐゴシック", 19.5)
    Friend ﾌｫﾝﾄ19G As New Font("ＭＳ Ｐゴシック", 19)
    Friend ﾌｫﾝﾄ18G5 As New Font("ＭＳ Ｐゴシック", 18.5)
    Friend ﾌｫﾝﾄ18G As New Font("ＭＳ Ｐゴシック", 18)
    Friend ﾌｫﾝﾄ17G5 As New Font("ＭＳ Ｐゴシック", 17.5)
    Friend ﾌｫﾝﾄ17G As New Font("ＭＳ Ｐゴシック", 17)
    Friend ﾌｫﾝﾄ16G5 As New Font("ＭＳ Ｐゴシック", 16.5)
    Friend ﾌｫﾝﾄ16G As New Font("ＭＳ Ｐゴシック", 16)
    Friend ﾌｫﾝﾄ15G5 As New Font("ＭＳ Ｐゴシック", 15.5)
    Friend ﾌｫﾝﾄ15G As New Font("ＭＳ Ｐゴシック", 15)
    Friend ﾌｫﾝﾄ14G5 As New Font("ＭＳ Ｐゴシック", 14.5)
    Friend ﾌｫﾝﾄ14G As New Font("ＭＳ Ｐゴシック", 14)
    Friend ﾌｫﾝﾄ13G5 As New Font("ＭＳ Ｐゴシック", 13.5)
    Friend ﾌｫﾝﾄ13G As New Font("ＭＳ Ｐゴシック", 13)
    Friend ﾌｫﾝﾄ12G5 As New Font("ＭＳ Ｐゴシック", 12.5)
    Friend ﾌｫﾝﾄ12G As New Font("ＭＳ Ｐゴシック", 12)
    Friend ﾌｫﾝﾄ11G5 As New Font("ＭＳ Ｐゴシック", 11.5)
    Friend ﾌｫﾝﾄ11G As New Font("ＭＳ Ｐゴシック", 11)
    ''' <summary>
    ''' Between 11 and 6 the step is finer: each whole size N is preceded by N.8, N.6, N.5, N.4 and
    ''' N.2. For example 9.8, 9.6, 9.5, 9.4 and 9.2 come before 9, with no 9.9, 9.7, 9.3 or 9.1.
    ''' </summary>
    Friend ﾌｫﾝﾄ10G8 As New Font("ＭＳ Ｐゴシック", 10.8)
    Friend ﾌｫﾝﾄ10G6 As New Font("ＭＳ Ｐゴシック", 10.6)
    Friend ﾌｫﾝﾄ10G5 As New Font("ＭＳ Ｐゴシック", 10.5)
    Friend ﾌｫﾝﾄ10G4 As New Font("ＭＳ Ｐゴシック", 10.4)
    Friend ﾌｫﾝﾄ10G2 As New Font("ＭＳ Ｐゴシック", 10.2)
    Friend ﾌｫﾝﾄ10G As New Font("ＭＳ Ｐゴシック", 10)
    Friend ﾌｫﾝﾄ9G8 As New Font("ＭＳ Ｐゴシック", 9.8)
    Friend ﾌｫﾝﾄ9G6 As New Font("ＭＳ Ｐゴシック", 9.6)
    Friend ﾌｫﾝﾄ9G5 As New Font("ＭＳ Ｐゴシック", 9.5)
    Friend ﾌｫﾝﾄ9G4 As New Font("ＭＳ Ｐゴシック", 9.4)
    Friend ﾌｫﾝﾄ9G2 As New Font("ＭＳ Ｐゴシック", 9.2)
    Friend ﾌｫﾝﾄ9G As New Font("ＭＳ Ｐゴシック", 9)
    Friend ﾌｫﾝﾄ8G8 As New Font("ＭＳ Ｐゴシック", 8.8)
    Friend ﾌｫﾝﾄ8G6 As New Font("ＭＳ Ｐゴシック", 8.6)
    Friend ﾌｫﾝﾄ8G5 As New Font("ＭＳ Ｐゴシック", 8.5)
    Friend ﾌｫﾝﾄ8G4 As New Font("ＭＳ Ｐゴシック", 8.4)
    Friend ﾌｫﾝﾄ8G2 As New Font("ＭＳ Ｐゴシック", 8.2)
    Friend ﾌｫﾝﾄ8G As New Font("ＭＳ Ｐゴシック", 8)
    Friend ﾌｫﾝﾄ7G8 As New Font("ＭＳ Ｐゴシック", 7.8)
    Friend ﾌｫﾝﾄ7G6 As New Font("ＭＳ Ｐゴシック", 7.6)
    Friend ﾌｫﾝﾄ7G5 As New Font("ＭＳ Ｐゴシック", 7.5)
    Friend ﾌｫﾝﾄ7G4 As New Font("ＭＳ Ｐゴシック", 7.4)
    Friend ﾌｫﾝﾄ7G2 As New Font("ＭＳ Ｐゴシック", 7.2)
    Friend ﾌｫﾝﾄ7G As New Font("ＭＳ Ｐゴシック", 7)
    Friend ﾌｫﾝﾄ6G8 As New Font("ＭＳ Ｐゴシック", 6.8)
    Friend ﾌｫﾝﾄ6G6 As New Font("ＭＳ Ｐゴシック", 6.6)
    Friend ﾌｫﾝﾄ6G5 As New Font("ＭＳ Ｐゴシック", 6.5)
    Friend ﾌｫﾝﾄ6G4 As New Font("ＭＳ Ｐゴシック", 6.4)
    Friend ﾌｫﾝﾄ6G2 As New Font("ＭＳ Ｐゴシック", 6.2)
    Friend ﾌｫﾝﾄ6G As New Font("ＭＳ Ｐゴシック", 6)
    ''' <summary>
    ''' Below 6 the step is 0.1, giving every tenth from 5.9 down to 1. These are tiny on screen: at
    ''' 96 dpi a 3 pt font is 3 × 96 / 72 = 4 pixels tall.
    ''' </summary>
    Friend ﾌｫﾝﾄ5G9 As New Font("ＭＳ Ｐゴシック", 5.9)
    Friend ﾌｫﾝﾄ5G8 As New Font("ＭＳ Ｐゴシック", 5.8)
    Friend ﾌｫﾝﾄ5G7 As New Font("ＭＳ Ｐゴシック", 5.7)
    Friend ﾌｫﾝﾄ5G6 As New Font("ＭＳ Ｐゴシック", 5.6)
    Friend ﾌｫﾝﾄ5G5 As New Font("ＭＳ Ｐゴシック", 5.5)
    Friend ﾌｫﾝﾄ5G4 As New Font("ＭＳ Ｐゴシック", 5.4)
    Friend ﾌｫﾝﾄ5G3 As New Font("ＭＳ Ｐゴシック", 5.3)
    Friend ﾌｫﾝﾄ5G2 As New Font("ＭＳ Ｐゴシック", 5.2)
    Friend ﾌｫﾝﾄ5G1 As New Font("ＭＳ Ｐゴシック", 5.1)
    Friend ﾌｫﾝﾄ5G As New Font("ＭＳ Ｐゴシック", 5)
    Friend ﾌｫﾝﾄ4G9 As New Font("ＭＳ Ｐゴシック", 4.9)
    Friend ﾌｫﾝﾄ4G8 As New Font("ＭＳ Ｐゴシック", 4.8)
    Friend ﾌｫﾝﾄ4G7 As New Font("ＭＳ Ｐゴシック", 4.7)
    Friend ﾌｫﾝﾄ4G6 As New Font("ＭＳ Ｐゴシック", 4.6)
    Friend ﾌｫﾝﾄ4G5 As New Font("ＭＳ Ｐゴシック", 4.5)
    Friend ﾌｫﾝﾄ4G4 As New Font("ＭＳ Ｐゴシック", 4.4)
    Friend ﾌｫﾝﾄ4G3 As New Font("ＭＳ Ｐゴシック", 4.3)
    Friend ﾌｫﾝﾄ4G2 As New Font("ＭＳ Ｐゴシック", 4.2)
    Friend ﾌｫﾝﾄ4G1 As New Font("ＭＳ Ｐゴシック", 4.1)
    Friend ﾌｫﾝﾄ4G As New Font("ＭＳ Ｐゴシック", 4)
    Friend ﾌｫﾝﾄ3G9 As New Font("ＭＳ Ｐゴシック", 3.9)
    Friend ﾌｫﾝﾄ3G8 As New Font("ＭＳ Ｐゴシック", 3.8)
    Friend ﾌｫﾝﾄ3G7 As New Font("ＭＳ Ｐゴシック", 3.7)
    Friend ﾌｫﾝﾄ3G6 As New Font("ＭＳ Ｐゴシック", 3.6)
    Friend ﾌｫﾝﾄ3G5 As New Font("ＭＳ Ｐゴシック", 3.5)
    Friend ﾌｫﾝﾄ3G4 As New Font("ＭＳ Ｐゴシック", 3.4)
    Friend ﾌｫﾝﾄ3G3 As New Font("ＭＳ Ｐゴシック", 3.3)
    Friend ﾌｫﾝﾄ3G2 As New Font("ＭＳ Ｐゴシック", 3.2)
    Friend ﾌｫﾝﾄ3G1 As New Font("ＭＳ Ｐゴシック", 3.1)
    Friend ﾌｫﾝﾄ3G As New Font("ＭＳ Ｐゴシック", 3)
    Friend ﾌｫﾝﾄ2G9 As New Font("ＭＳ Ｐゴシック", 2.9)
    Friend ﾌｫﾝﾄ2G8 As New Font("ＭＳ Ｐゴシック", 2.8)
    Friend ﾌｫﾝﾄ2G7 As New Font("ＭＳ Ｐゴシック", 2.7)
    Friend ﾌｫﾝﾄ2G6 As New Font("ＭＳ Ｐゴシック", 2.6)
    Friend ﾌｫﾝﾄ2G5 As New Font("ＭＳ Ｐゴシック", 2.5)
    Friend ﾌｫﾝﾄ2G4 As New Font("ＭＳ Ｐゴシック", 2.4)
    Friend ﾌｫﾝﾄ2G3 As New Font("ＭＳ Ｐゴシック", 2.3)
    Friend ﾌｫﾝﾄ2G2 As New Font("ＭＳ Ｐゴシック", 2.2)
    Friend ﾌｫﾝﾄ2G1 As New Font("ＭＳ Ｐゴシック", 2.1)
    Friend ﾌｫﾝﾄ2G As New Font("ＭＳ Ｐゴシック", 2)
    Friend ﾌｫﾝﾄ1G9 As New Font("ＭＳ Ｐゴシック", 1.9)
    Friend ﾌｫﾝﾄ1G8 As New Font("ＭＳ Ｐゴシック", 1.8)
    Friend ﾌｫﾝﾄ1G7 As New Font("ＭＳ Ｐゴシック", 1.7)
    Friend ﾌｫﾝﾄ1G6 As New Font("ＭＳ Ｐゴシック", 1.6)
    Friend ﾌｫﾝﾄ1G5 As New Font("ＭＳ Ｐゴシック", 1.5)
    Friend ﾌｫﾝﾄ1G4 As New Font("ＭＳ Ｐゴシック", 1.4)
    Friend ﾌｫﾝﾄ1G3 As New Font("ＭＳ Ｐゴシック", 1.3)
    Friend ﾌｫﾝﾄ1G2 As New Font("ＭＳ Ｐゴシック", 1.2)
    Friend ﾌｫﾝﾄ1G1 As New Font("ＭＳ Ｐゴシック", 1.1)
    Friend ﾌｫﾝﾄ1G As New Font("ＭＳ Ｐゴシック", 1)

    ''' <summary>
    ''' A second family, marked by M instead of G, in whole sizes only: 20, 16, then every whole
    ''' size from 14 down to 8. Sizes 15 and 17 to 19 have no field.
    ''' </summary>
    Friend ﾌｫﾝﾄ20M As New Font("ＭＳ Ｐ明朝", 20)
    Friend ﾌｫﾝﾄ16M As New Font("ＭＳ Ｐ明朝", 16)
    Friend ﾌｫﾝﾄ14M As New Font("ＭＳ Ｐ明朝", 14)
    Friend ﾌｫﾝﾄ13M As New Font("ＭＳ Ｐ明朝", 13)
    Friend ﾌｫﾝﾄ12M As New Font("ＭＳ Ｐ明朝", 12)
    Friend ﾌｫﾝﾄ11M As New Font("ＭＳ Ｐ明朝", 11)
    Friend ﾌｫﾝﾄ10M As New Font("ＭＳ Ｐ明朝", 10)
    Friend ﾌｫﾝﾄ9M As New Font("ＭＳ Ｐ明朝", 9)
    Friend ﾌｫﾝﾄ8M As New Font("ＭＳ Ｐ明朝", 8)
End Class
