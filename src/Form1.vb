' Imports the Windows SystemParametersInfo call and its two update flags, and holds the container
' of components for this designer-managed form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Declare Auto Function SystemParametersInfo Lib "user32.dll" (ByVal uAction As Integer, ByVal uParam As Integer, ByRef lpvParam As String, ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' The flags combine by Or: 1 Or 2 gives 3, which saves the setting to the user profile and
    ''' notifies all windows.
    ''' </summary>
    Const SPIF_UPDATEINIFILE As Integer = 1
    Const SPIF_SENDCHANGE As Integer = 2

    Private components As System.ComponentModel.IContainer

End Class
