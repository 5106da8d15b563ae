' Adds to the CalteLor form a structure with the field layout of the Win32 LASTINPUTINFO record:
' two 32-bit Integers in declaration order.
Option Explicit On
Imports System
Imports System.Security
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Windows.Forms.ColumnHeader
Imports System.Windows.Forms.ComboBox
Imports System.Data.OleDb
Imports IWshRuntimeLibrary
Imports System.String
Imports System.Threading
Imports System.ComponentModel

Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    Public Structure LASTINPUTINFO
        ''' <summary>
        ''' Win32 expects this set to the structure's byte size, 8 here (two 4-byte Integers).
        ''' </summary>
        Public cbSize As Integer
        ''' <summary>
        ''' Holds a 32-bit millisecond tick count.
        ''' </summary>
        Public dwTime As Integer
    End Structure
End Class
