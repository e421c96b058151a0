' Declares part of the main window class: a sample-data flag, a data path string, and integer
' constants giving the placement and size of the menu, main frame, main panel, new-file start
' button and four new-file message labels.
Imports System.Windows.Forms

Imports HinagataBank.Class02Common
Imports HinagataBank.Class06FormActive


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form01Main
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ' 共通関数
    ' フォーム制御関数

    ' デバッグ用
    ' サンプルデータ適用フラグ
    Private boSampleMode As Boolean
    ' エクセルバージョン情報
    ' ライセンスモード変数

    ' バックグランド設定


    ' パネル位置指定
    Private Const MenuSpasePic As Integer = 3

    ' ノーマルの場合のメニュー位置指定
    Private Const MenuNormalSizeX As Integer = 94
    Private Const MenuNormalSizeY As Integer = 36
    Private Const MenuNormalLocationX As Integer = 25
    Private Const MenuNormalLocationY As Integer = 25

    ' セレクト時のメニュー位置指定
    Private Const MenuSelectSizeX As Integer = 94
    ''' <summary>
    ''' The selected menu is 10 taller than the normal one (46 against 36) and starts 10 higher (15
    ''' against 25), so its bottom edge stays at 61 in both states.
    ''' </summary>
    Private Const MenuSelectSizeY As Integer = 46
    Private Const MenuSelectLocationX As Integer = 25
    Private Const MenuSelectLocationY As Integer = 15

    ' メインフレームの位置
    Private Const MainFrameLocationX As Integer = 25
    Private Const MainFrameLocationY As Integer = 60
    Private Const MainFrameSizeX As Integer = 760
    Private Const MainFrameSizeY As Integer = 426

    ' パネルのサイズ
    Private Const MainPanelLocationX As Integer = 45
    ''' <summary>
    ''' The panel sits 20 inside the frame on every side: the frame spans 25 to 785 by 60 to 486,
    ''' and the panel spans 45 to 765 by 80 to 466.
    ''' </summary>
    Private Const MainPanelLocationY As Integer = 80
    Private Const MainPanelSizeX As Integer = 720
    Private Const MainPanelSizeY As Integer = 386

    ' 新規ファイル作成のスタートボタン
    Private Const BtnNewOpenLocationX As Integer = 300
    Private Const BtnNewOpenLocationY As Integer = 280

    ' 新規ファイル作成メッセージ
    Private Const LblNewMessage1LocationX As Integer = 40
    ''' <summary>
    ''' The first three messages share X 40 and stack at Y 45, 70 and 110, a step of 25 and then 40.
    ''' </summary>
    Private Const LblNewMessage1LocationY As Integer = 45

    Private Const LblNewMessage2LocationX As Integer = 40
    Private Const LblNewMessage2LocationY As Integer = 70

    Private Const LblNewMessage3LocationX As Integer = 40
    Private Const LblNewMessage3LocationY As Integer = 110

    Private Const LblNewMessage4LocationX As Integer = 390
    Private Const LblNewMessage4LocationY As Integer = 10

    ' データパス名
    Private DATA_PATH As String

End Class
