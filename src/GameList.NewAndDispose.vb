' Declares the form's private option fields with their starting values, builds the designer
' controls on construction, and releases designer components before the base form disposes.
Imports Microsoft.Win32
Imports System
Imports System.Math
Imports System.Windows
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Media

Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

#Region "New Variables"
    'MultiOS
    Private iconreplacemsg As String = ""
    Private iconreplacemsg2 As String = ""

    'Undefined
    Private GPUBoost As Integer = 0
    Private CPUBoost As Integer = 1
    Private CreateAllShortcut As Boolean = False
    Private clickOnce As Boolean = False
#End Region

    ''' <summary>
    ''' InitializeComponent must run here before any code touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose call and only when any were
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
