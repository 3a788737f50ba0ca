Imports System.Reflection

''' <summary>
''' バージョン情報画面。起動したアプリケーション(エントリアセンブリ)の属性から製品名・バージョン・著作権を表示する。
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' テストランナーなどエントリアセンブリが無い時はこのアセンブリの属性を表示する
        Dim asm As Assembly = If(Assembly.GetEntryAssembly(), Assembly.GetExecutingAssembly())
        ' Each lookup returns Nothing when the assembly has no such attribute, and the lines below
        ' handle that case.
        Dim title As AssemblyTitleAttribute = CType(Attribute.GetCustomAttribute(asm, GetType(AssemblyTitleAttribute)), AssemblyTitleAttribute)
        Dim product As AssemblyProductAttribute = CType(Attribute.GetCustomAttribute(asm, GetType(AssemblyProductAttribute)), AssemblyProductAttribute)
        Dim copyright As AssemblyCopyrightAttribute = CType(Attribute.GetCustomAttribute(asm, GetType(AssemblyCopyrightAttribute)), AssemblyCopyrightAttribute)

        ' The assembly name is the fallback title. Only a non-empty AssemblyTitle replaces it.
        Dim applicationTitle As String = asm.GetName().Name
        If title IsNot Nothing AndAlso title.Title <> "" Then applicationTitle = title.Title
        Me.Text = String.Format("{0} のバージョン情報", applicationTitle)
        ' The product name falls back to the resolved title, so with neither attribute set, the
        ' caption and the product label both use the assembly name.
        Me.LabelProductName.Text = If(product IsNot Nothing AndAlso product.Product <> "", product.Product, applicationTitle)
        Me.LabelVersion.Text = String.Format("バージョン {0}", asm.GetName().Version.ToString)
        Me.LabelCopyright.Text = If(copyright IsNot Nothing, copyright.Copyright, "")
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
