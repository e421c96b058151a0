' Stand-in for the template package's installer (ひな形Bank標準テンプレート201507_01.exe), which
' Installer.Commit starts and which can't be had here. Like the package, it lays the templates
' down under CommonApplicationData\ひな形Bank2014標準テンプレート, in data (licensed) and sample
' (sample mode), as category\type\file, the layout the New tab reads. The templates are empty
' placeholders.
Imports System.IO

Module TemplateInstaller

    Private ReadOnly Templates() As String = {
        Path.Combine("売買", "契約書", "土地売買契約書.xls"),
        Path.Combine("売買", "重要事項説明書", "土地重要事項説明書.xls"),
        Path.Combine("賃貸", "契約書", "建物賃貸借契約書.xls"),
        Path.Combine("賃貸", "重要事項説明書", "建物賃貸借重要事項説明書.xls")}

    Sub Main()
        Dim root As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "ひな形Bank2014標準テンプレート")
        For Each folder In {"data", "sample"}
            For Each template In Templates
                Dim file As String = Path.Combine(root, folder, template)
                Directory.CreateDirectory(Path.GetDirectoryName(file))
                If Not IO.File.Exists(file) Then IO.File.WriteAllBytes(file, New Byte() {})
            Next
        Next
    End Sub

End Module
