' Windows form that builds its designer layout on construction and frees designer-owned components
' on disposal.
Imports System
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on explicit disposal, and only if a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so base cleanup runs even if freeing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region 'Windows Form Designer generated code

    Friend accepted As Boolean = False
    Friend forced As Boolean = False
    Private tomorow As Boolean = False
    ''' <summary>
    ''' Set once, when the form is constructed, to the folder of the running executable.
    ''' </summary>
    Friend currPath As String = System.Windows.Forms.Application.StartupPath

    Private hh As Integer
    Private mm As Integer
    Private ss As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class 'fMain
