' Declares part of a Windows Forms window class: buttons, panels, radio buttons, labels and list
' column headers as WithEvents fields, plus two FileInfo fields and a string field, with no
' methods.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Runtime.InteropServices
Imports System.IO

Imports System.Security
Imports System.Security.Cryptography

Imports System.Net.Mail
Imports System.Data.SqlClient

Imports System.Diagnostics

Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic

Imports IWshRuntimeLibrary

Imports Microsoft.Win32


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the class attach to these controls through Handles clauses; each
    ''' field is Nothing until assigned.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RunBeforeGameStartsPan As System.Windows.Forms.Panel
    Friend WithEvents GameEnhancementPan As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CPUSet4 As System.Windows.Forms.RadioButton
    Friend WithEvents CPUSet3 As System.Windows.Forms.RadioButton
    Friend WithEvents CPUSet2 As System.Windows.Forms.RadioButton
    Friend WithEvents CPUSet1 As System.Windows.Forms.RadioButton
    Friend WithEvents CPUSet0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GPUSet2 As System.Windows.Forms.RadioButton
    Friend WithEvents GPUSet1 As System.Windows.Forms.RadioButton
    Friend WithEvents GPUSet0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Dim at class level makes these fields Private; both start as Nothing, so they must be
    ''' assigned before their properties are read.
    ''' </summary>
    Dim finfo As System.IO.FileInfo
    Dim dinfo As System.IO.FileInfo

    ''' <summary>
    ''' Private and Nothing until set; Microsoft.VisualBasic string functions treat Nothing as
    ''' empty, but String instance methods called on it throw.
    ''' </summary>
    Dim tempstr As String

End Class
