' Designer-generated half of a DevExpress form: it declares tile controls, an embedded web
' browser, a background worker and a native MCI command function, and releases the designer's
' component container on disposal.
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Drawing.Text
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive their events, and
    ''' assigning a new object moves those handlers to it.
    ''' </summary>
    Friend WithEvents TileItem122 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem123 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem124 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem125 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem126 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem127 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem128 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem129 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem130 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileControl3 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup8 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents TileItem131 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem132 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem134 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem135 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem136 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem137 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem138 As DevExpress.XtraEditors.TileItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' DoWork runs on a pool thread, so controls should only be touched from ProgressChanged,
    ''' RunWorkerCompleted or Invoke.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' The alias selects the ANSI entry point, which returns zero on success or an MCI error code;
    ''' uReturnLength must not exceed the buffer string's length.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from the finalizer, where managed components must be
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its resources even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
