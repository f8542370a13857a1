Imports System
Imports System.Windows.Forms

Module Initialize

    Dim title As String = "推倒珍珠钻石ROM Beta4 Edition Build {$Version}"
    <STAThread()> _
    Sub main()
        Application.EnableVisualStyles()
        title = title.Replace("{$Version}", Mid(Application.ProductVersion, InStrRev(Application.ProductVersion, ".") + 1))
        Dim splash As Form = New ROMEditor.frmSplash()
        splash.Text = title
        Application.Run(splash)
        ' Reached only after the splash is disposed.
        splash = New ROMEditor.frmMain()
        ' The main form gets the same title as the splash.
        splash.Text = title
        Application.Run(splash)
    End Sub


End Module
