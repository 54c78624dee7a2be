' Declares three WithEvents controls (a checkbox, a label and a button) on Form1, so methods with
' Handles clauses can receive their events.
Option Explicit On


Imports System
Imports System.Math
Imports System.IO.Ports
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "============ Fields ============"

    Private WithEvents osc1PolarityCheckBox As CheckBox
    Private WithEvents Label33 As Label

    Private WithEvents btn_EditChords As System.Windows.Forms.Button

#End Region

End Class
