' Partial half of a Windows Forms quotation window: the constructor builds its controls, Dispose
' releases the component container, and fields hold a serial port and lists of buttons.
Imports Telerik.WinControls.UI

Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call, and only if the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim sign_Indicator As Integer = 0
    Dim fl As Boolean = False
    Private TextBoxOrder As New Dictionary(Of TextBox, TextBox)


    ''' <summary>
    ''' WithEvents lets methods handle this port's events through Handles clauses.
    ''' </summary>
    Private WithEvents com2 As New IO.Ports.SerialPort
    Private UserButtons As New List(Of CButtonLib.CButton)()
    Private UserButtonsX As New List(Of Button)()
    Public sv As Integer = 0
End Class
