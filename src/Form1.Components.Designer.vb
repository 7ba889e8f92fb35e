<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents field below is Nothing until InitializeComponent assigns it, so no control
    ''' or adapter may be read or handled before that call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even when disposing the component list
        ' throws, so the form's window handle and child controls are still released.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be finalized, so the component list is only touched on an
            ' explicit Dispose. The Nothing check covers a form whose component list was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                ' This releases only the non-visual components held in the container. The controls
                ' on the form are released by the base class through its Controls collection.
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BankDetailsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentTermsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label

End Class
