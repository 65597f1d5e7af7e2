' Part of a form that plays sound files through an embedded Windows Media Player control, stops
' playback from a button, and opens addresses with the system's default handler.
Imports WMPLib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '窗体重写dispose以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the form holds no designer components, so the check
            ' prevents a null call.
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is always disposed, even if disposing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'WINDOWS 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '由播放器播放指定的声音文件
    Private Sub PlayByName(ByVal strFileName As String)
        AxWindowsMediaPlayer1.URL = strFileName
    End Sub

    '用系统默认的程序打开网址
    Private Sub OpenURL(ByVal strURL As String)
        Process.Start(strURL)
    End Sub

    '停止播放
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
    End Sub

End Class
