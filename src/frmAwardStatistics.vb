' Holds the award statistics form's startup flag, per-method selection flags and chart colours,
' and frees its component container on disposal.
Imports System.ComponentModel
Partial Public Class frmAwardStatistics
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' One flag per enumMethod value, Any to eQSL.
    ''' </summary>
    Private propSelectedMethod(enumMethod.eQSL) As Boolean
    Private IsStartup As Boolean

    ''' <summary>
    ''' Opaque RGB shades: needed is light red, worked light yellow, confirmed light green.
    ''' </summary>
    Private ChartNeededColor As Color = Color.FromArgb(255, 192, 192)
    Private ChartWorkedColor As Color = Color.FromArgb(255, 255, 128)
    Private ChartConfirmedColor As Color = Color.FromArgb(192, 255, 192)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
