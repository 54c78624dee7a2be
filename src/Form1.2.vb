Imports System.Runtime.InteropServices
Imports System
Imports System.IO
Imports System.Diagnostics
Imports System.ComponentModel

Imports LC
Imports LC.Synth
Imports LC.Midi

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '================================================================
    ' Global variables
    '================================================================

    ' Files names
    Friend ChordFileName As String = ""
    Friend ConfigFileName As String = ""
    ' Hal process

    ' File names
    Private DefaultBank As String = PlatformAdjustedFileName(Application.StartupPath & "\Media\VoiceBanks\DefaultBank.bnk", "")

    ' enabled notes
    Private EnabledNotes(127) As Integer
    ''' <summary>
    ''' -1 means no previous note, since valid MIDI note numbers run from 0 to 127.
    ''' </summary>
    Private OldNoteID As Integer = -1

    ' note playing
    Private PlayingNotes As New Hashtable

    ' device to use for MIDI output
    Friend OutputDeviceID As Integer = -1

    Private DynamicVolume As Single = 1.0F


    ' Over Temperament editing flag = true to skip temp change events while updating from file
    Private editing As Boolean = False
    Private updating As Boolean = False
    Private KeyboardChannel As Integer = 0
    ''' <summary>
    ''' MIDI velocity must stay within 0 to 127, and the channel is zero-based, 0 to 15.
    ''' </summary>
    Private KeyboardVelocity As Integer = 120


    ' Was altered respect last saved version
    Private BankModified As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose call; on the finalizer path they
            ' may already have been collected.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form still does its own cleanup even when disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
