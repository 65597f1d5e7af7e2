Imports WMPLib
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '窗体重写dispose以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal, not from the finalizer.
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still disposes if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'WINDOWS 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
