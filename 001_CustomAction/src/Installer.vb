' Custom install action that the installer runtime finds through RunInstaller(True). Install,
' Rollback and Uninstall only defer to the base class. Commit finishes the base commit, then reads
' the target folder from the context parameters, launches a bundled executable from it, and saves
' a shortcut there that points into the all-users application data folder.
Imports System.Configuration.Install
Imports System.ComponentModel

<RunInstaller(True)> _
Public Class Installer
    Inherits System.Configuration.Install.Installer

    Public Sub New()
        MyBase.New()

    End Sub

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        'このメソッドをオーバーライドすると、実際のインストール処理の前にカスタム動作をすることができます。
        MyBase.Install(stateSaver)
    End Sub

    Public Overrides Sub Commit(ByVal savedState As System.Collections.IDictionary)
        'このメソッドをオーバーライドすると、インストール処理の後に保存された状態が削除されることを回避できます。
        MyBase.Commit(savedState)

        Dim prodname As String = Me.Context.Parameters("name")
        ' The folder is joined to file names with no separator added. So "C:\App\" yields
        ' "C:\App\" plus the file name, and a value without a trailing backslash gives a wrong
        ' path.
        Dim targetDir As String = Me.Context.Parameters("dir")

        'ファイル実行
        System.Diagnostics.Process.Start(targetDir & "ひな形Bank標準テンプレート201507_01.exe")

        'ファイル(ショートカット)作成
        Dim ws As Object
        ' Late-bound COM object, so member calls on it are resolved at run time.
        ws = CreateObject("WScript.Shell")

        'ショートカットのデータを作成
        'ショートカットの対象の配置場所のデータを作成する
        Dim MyDoc As String
        ' Resolves to the machine-wide data folder, for example C:\ProgramData.
        MyDoc = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

        'ショートカットが配置されるフルパス
        Dim lnk As Object
        ' CreateShortcut only prepares a link object in memory. Nothing reaches disk until Save.
        lnk = ws.CreateShortcut(targetDir & "ひな形Bank2014標準テンプレート.lnk")
        lnk.Description = "ひな形Bank2014標準テンプレート" 'ショートカット名

        'ショートカットの対象(ターゲット)
        lnk.TargetPath = MyDoc & "\ひな形Bank2014標準テンプレート" 'ターゲット

        'ショートカットの開始フォルダ
        lnk.WorkingDirectory = MyDoc 'ファイル開始時のフォルダ

        ' Process.Start does not wait, so the shortcut is written while the launched executable
        ' may still be running.
        lnk.Save()

    End Sub

    Public Overrides Sub Rollback(ByVal savedState As System.Collections.IDictionary)
        'このメソッドをオーバーライドすると、失敗したインストールのリカバリが実行されます。
        MyBase.Rollback(savedState)
    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        'このメソッドをオーバーライドすると、アンインストール処理を制御できます。
        MyBase.Uninstall(savedState)
    End Sub

End Class
