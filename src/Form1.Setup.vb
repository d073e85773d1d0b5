' Sets up the main Krypton-styled form's shared state: per-user and settings-file paths, INI
' readers and version fields, plus designer-style disposal.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.VisualStyles.VisualStyleRenderer
Imports Gold__MyMemory_2.work_Set
Imports Gold__MyMemory_2.workFiles
Imports Gold__MyMemory_2.workIni
Imports Gold__MyMemory_2.SimpleEncrDecr
Imports Gold__MyMemory_2.LoadTranslation
Imports Gold__MyMemory_2.SystemCore
Imports Gold__MyMemory_2.webGold
Imports Gold__MyMemory_2.workImage

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Ends with a backslash so file names can be appended directly to this per-user folder path.
    ''' </summary>
    Dim appath As String = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\"
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & "set.ini")
    ''' <summary>
    ''' Unlike set.ini, this file lives in the Windows system folder, not beside the application.
    ''' </summary>
    Dim iniAct As New workIni.IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini")

    Dim verzeprogramu As String = "2.3"
    Dim velikostsouboru As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, and only if any were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so base cleanup still runs if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
