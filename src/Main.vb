' Declares the Main window as a MaterialSkin form with form-level fields that its members share,
' several of them seeded from saved user settings.
Option Explicit On
Imports System.Security.Permissions
Imports MaterialSkin
Imports MaterialSkin.Controls
Imports System.Threading
Imports System.Environment
Imports 搞机工具箱.My.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm
    ''' <summary>
    ''' Form-level thread reference; it is Nothing until assigned.
    ''' </summary>
    Dim t As Threading.Thread

    '全局变量区

    Dim tempParts() As String, Arr() As String, filePath() As String, battPer As String, over14 As String, apkPath As String,
        serio As String, resu As String, absPath = Application.StartupPath + "\ApkExt\"
    ''' <summary>
    ''' Opacity and auto-fill are read from saved settings when the form is created; freshSpeed and
    ''' colorNum have no As clause, so they are typed Object, since type inference never applies to
    ''' fields.
    ''' </summary>
    Dim opa As Double = My.Settings.windowOpc, autoFill As Object = My.Settings.autoFill, inThisSelectedIndex As Boolean, iAT As Integer, n As Integer, defPage As Integer,
        time As Integer, sec As Integer, min As Integer, hor As Integer, tempBat As Integer, windowWidth As Integer,
        freshSpeed = My.Settings.freshCpuSpeed, colorNum = 0

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
