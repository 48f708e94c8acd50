' Declares the main form's designer-side part, whose Dispose override releases the designer's
' component container before the base Form, plus private state fields.
Imports System.Data.SqlClient
Imports System.Threading
Imports Microsoft.Win32
Imports System.Windows.Forms.Application

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form's Dispose run even if disposing the components throws.
        Try
            ' When disposing is False the managed components are left alone, and components can be
            ' Nothing when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private str As String

    Private Flag As Boolean

    Private MposL As Integer

    Private MposT As Integer

    Private k As PerPixelAlphaForm

    Private m_ChildFormNumber As Integer

End Class
