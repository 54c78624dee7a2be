Imports System.Math
Imports System.Runtime.InteropServices
Imports LC.Midi
Imports LC.Oscillators
Imports LantaZa.HelpersClass


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>Prefisso di nomi notazioni anglo-sassone</summary>
    ''' <remarks>
    ''': Notazione ITA   ENG
    ''':           do    c
    ''':           do#   c#
    ''':           re    d
    ''':           re#   d#
    ''':           mi    e
    ''':           fa    f
    ''':           fa#   f#
    ''':           sol   g
    ''':           sol#  g#
    ''':           la    a
    ''':           la#   a#
    ''':          si     b
    ''': </remarks>
    Private Function ParseNotes(ByRef l As String) As Integer

        ' Analizza nomi note All/White/Seven o singole note
        '-------------------------------------------------------------------------
        ParseNotes = 0                                              ' Default = DO
        ' skp is the number of leading characters used by the matched note name; that many
        ' characters are cut from l at the end.
        Dim skp As Integer = 4
        ' Longer names are tried first so SOL# is not read as SOL, and DO#, RE#, FA# and LA# are
        ' not read as DO, RE, FA and LA. The same order means text starting with FA is always read
        ' as FA, never as English F followed by A. Comparisons are case-sensitive, so only
        ' upper-case names match.
        Dim s4 As String = Strings.Left(l, 4)                       ' Prova prefissi di 4 caratteri 
        If s4 = "SOL#" Then
            '---  SOL# -----
            ParseNotes = 8


        Else                                                        ' Prova prefissi di 3 caratteri 
            skp = 3
            Dim s3 As String = Strings.Left(l, 3)

            ' ALL, WHI and SEV leave skp at 0, so the whole word stays in l for ParseChords, which
            ' needs the full forms such as WHITE or ALLNOTES. The base note is DO.
            If s3 = "ALL" Then
                '---  ALL -----
                ParseNotes = 0
                skp = 0

            ElseIf s3 = "WHI" Then
                '---  WHITE -----
                ParseNotes = 0
                skp = 0

            ElseIf s3 = "SEV" Then
                '---  SEVEN NOTES -----
                ParseNotes = 0
                skp = 0

            ElseIf s3 = "DO#" Then
                '---  DO# -----
                ParseNotes = 1

            ElseIf s3 = "RE#" Then
                '---  RE# -----
                ParseNotes = 3

            ElseIf s3 = "FA#" Then
                '---  FA# -----
                ParseNotes = 6

            ElseIf s3 = "SOL" Then
                '---  SOL -----
                ParseNotes = 7


            ElseIf s3 = "LA#" Then
                '---  LA# -----
                ParseNotes = 10

            Else                                                    ' Prova prefissi di 2 caratteri

                skp = 2
                Dim s2 As String = Strings.Left(l, 2)

                If s2 = "DO" Then
                    '---  DO -----
                    ParseNotes = 0

                ElseIf s2 = "C#" Then
                    '---  DO# -----
                    ParseNotes = 1

                ElseIf s2 = "RE" Then
                    '---  RE -----
                    ParseNotes = 2

                ElseIf s2 = "D#" Then
                    '---  RE# -----
                    ParseNotes = 3

                ElseIf s2 = "MI" Then
                    '---  MI -----
                    ParseNotes = 4

                ElseIf s2 = "FA" Then
                    '---  FA -----
                    ParseNotes = 5

                ElseIf s2 = "F#" Then
                    '---  FA# -----
                    ParseNotes = 6

                    'SOL è scritto sopra, per compatibilità col vecchio file di scala

                ElseIf s2 = "G#" Then
                    '---  SOL# -----
                    ParseNotes = 8

                ElseIf s2 = "LA" Then
                    '---  LA -----
                    ParseNotes = 9

                ElseIf s2 = "A#" Then
                    '---  LA# -----
                    ParseNotes = 10

                ElseIf s2 = "SI" Then
                    '---  SI -----
                    ParseNotes = 11

                Else                                                    ' Prova prefissi di 1 carattere
                    skp = 1
                    Dim s1 As String = Strings.Left(l, 1)

                    ' Text matching no name, including empty text, returns DO with skp at 0, so l
                    ' is only trimmed.
                    If s1 = "C" Then
                        '---  DO -----
                        ParseNotes = 0

                    ElseIf s1 = "D" Then
                        '---  RE -----
                        ParseNotes = 2

                    ElseIf s1 = "E" Then
                        '---  MI -----
                        ParseNotes = 4

                    ElseIf s1 = "F" Then
                        '---  FA -----
                        ParseNotes = 5


                        'DO# è scritto sopra, per compatibilità col vecchio file di scala

                    ElseIf s1 = "G" Then
                        '---  SOL -----
                        ParseNotes = 7


                        'SOL# è scritto sopra, per compatibilità col vecchio file di scala

                    ElseIf s1 = "A" Then
                        '---  LA -----
                        ParseNotes = 9

                        ' LA#/SIb è scritto sopra per compatibilità col vecchio file di scala

                    ElseIf s1 = "B" Then
                        '---  SI -----
                        ParseNotes = 11


                    Else
                        ' Stringa errata
                        skp = 0
                    End If                                      ' fine Prova prefissi di 1 carattere

                End If                                          ' fine Prova prefissi di 2 caratteri

            End If                                              ' fine Prova prefissi di 3 caratteri

        End If                                                  ' fine Prova prefissi di 4 caratteri

        ' Toglie i primi caratteri della stringa 
        l = Mid(l, skp + 1).Trim()

    End Function


    ''' <summary>
    ''' Turns the text left after the note name into a Chords value; l is read but not changed.
    ''' </summary>
    Private Function ParseChords(ByRef l As String) As Chords

        ' Matching is exact and case-sensitive against the text left by ParseNotes; anything not
        ' listed returns InvalidChord. Sus2 and Sus4 have no text form here.
        ParseChords = Chords.InvalidChord

        Select Case l

            ' The empty string is listed so that a bare note name such as RE, with nothing after
            ' it, gives a major triad.
            Case "MAJ", "M", ""
                '---  MAJOR TRIAD -----
                ParseChords = Chords.Major

            Case "6", "MAJ6"
                '---  MAJOR SIXTH TRIAD -----
                ParseChords = Chords.Major6

            Case "7", "MAJ7"
                '---  MAJOR SEVENTH -----
                ParseChords = Chords.Major7

            Case "7+", "MAJ7+"
                '---  MAJOR SEVENTH AUGMENTED -----
                ParseChords = Chords.Major7plus

            Case "9", "MAJ9"
                '---  MAJOR NINTH - -----
                ParseChords = Chords.Major9

            Case "9+", "MAJ9+"
                '---  MAJOR NINTH AUGMENTED -----
                ParseChords = Chords.Major9plus

            Case "69", "MAJ69", "MAJ6/9"
                '---  MAJOR SIXTH NINTH -----
                ParseChords = Chords.Major69

            Case "79", "MAJ79", "MAJ7/9"
                '---  MAJOR SEVENTH NINTH  -----
                ParseChords = Chords.Major79

            Case "11", "MAJ11"
                '---  MAJOR ELEVENTH  -----
                ParseChords = Chords.Major11

            Case "11+", "MAJ11+"
                '---  MAJOR ELEVENTH AUGMENTED -----
                ParseChords = Chords.Major11plus

            Case "13", "MAJ13"
                '---  MAJOR THIRTEENTH -----
                ParseChords = Chords.Major13

            Case "13+", "MAJ13+"
                '---  MAJOR THIRTEENTH AUGMENTED -----
                ParseChords = Chords.Major13plus


            Case "MIN", "-"
                '---  MINOR TRIAD -----
                ParseChords = Chords.Minor

            Case "MIN6", "-6"
                '---  MINOR SIXTH TRIAD -----
                ParseChords = Chords.Minor6

            Case "MIN7", "-7"
                '---  MINOR SEVENTH  -----
                ParseChords = Chords.Minor7

            Case "MIN7+", "-7+"
                '---  MINOR SEVENTH AUGMENTED -----
                ParseChords = Chords.Minor7plus

            Case "MIN9", "-9"
                '---  MINOR NINTH -----
                ParseChords = Chords.Minor9

            Case "MIN9+", "-9+"
                '---  MINOR NINTH AUGMENTED -----
                ParseChords = Chords.Minor9plus

            Case "MIN69", "-69"
                '---  MINOR SIXTH NINTH   -----
                ParseChords = Chords.Minor69

            Case "MIN79", "-79"
                '---  MINOR SEVENTH NINTH  -----
                ParseChords = Chords.Minor79


            Case "MIN11"
                '---  MINOR ELEVENTH -----
                ParseChords = Chords.Minor11

            Case "MIN11+"
                '---  MINOR ELEVENTH AUGMENTED -----
                ParseChords = Chords.Minor11plus

            Case "MIN13"
                '---  MINOR THIRTEENTH -----
                ParseChords = Chords.Minor13

            Case "MIN13+"
                '---  MINOR THIRTEENTH AUGMENTED  -----
                ParseChords = Chords.Minor13plus


            Case "AUG"
                '---  AUGMENTED TRIAD -----
                ParseChords = Chords.Augmented

            Case "AUG6"
                '---  AUGMENTED SIXTH TRIAD -----
                ParseChords = Chords.Augmented6

            Case "AUG7"
                '---  AUGMENTED SEVENTH -----
                ParseChords = Chords.Augmented7

            Case "AUG7+"
                '---  AUGMENTED SEVENTH AUGMENTED -----
                ParseChords = Chords.Augmented7plus

            Case "AUG9"
                '---  AUGMENTED NINTH - -----
                ParseChords = Chords.Augmented9

            Case "AUG9+"
                '---  AUGMENTED NINTH AUGMENTED -----
                ParseChords = Chords.Augmented9plus

            Case "AUG69"
                '---  AUGMENTED SIXTH NINTH -----
                ParseChords = Chords.Augmented69

            Case "AUG79"
                '---  AUGMENTED SEVENTH NINTH  -----
                ParseChords = Chords.Augmented79

            Case "DIM"
                '---  DIMINISHED TRIAD -----
                ParseChords = Chords.Diminished

            Case "DIM6"
                '---  DIMINISHED SIXTH TRIAD -----
                ParseChords = Chords.Diminished6

            Case "DIM7"
                '---  DIMINISHED SEVENTH -----
                ParseChords = Chords.Diminished7

            Case "DIM7+"
                '---  DIMINISHED SEVENTH AUGMENTED -----
                ParseChords = Chords.Diminished7plus

            Case "DIM9"
                '---  DIMINISHED NINTH - -----
                ParseChords = Chords.Diminished9

            Case "DIM9+"
                '---  DIMINISHED NINTH AUGMENTED -----
                ParseChords = Chords.Diminished9plus

            Case "DIM69"
                '---  DIMINISHED SIXTH NINTH -----
                ParseChords = Chords.Diminished69

            Case "DIM79"
                '---  DIMINISHED SEVENTH NINTH  -----
                ParseChords = Chords.Diminished79

            Case "WHITE", "SEVENNOTES", "SEVEN NOTES"
                '---  7 NOTES -----
                ParseChords = Chords.SevenNotes

            Case "ALL", "ALLNOTES", "ALL NOTES"
                '---  12 NOTES -----
                ParseChords = Chords.AllNotes

        End Select

    End Function

    Private Sub Synth_SetBaseNoteAndChord(BaseNote As Integer, Chord As Chords)

        ' A chord with no case below, such as InvalidChord, keeps this empty array, so no key
        ' matches and EnabledNotesCount ends at 0.
        Dim ChordNotes As Integer() = {}

        ' Offsets are semitones above the root, each below 12, so adding BaseNote and taking Mod
        ' 12 gives the pitch class to compare.
        Select Case Chord                                   ' Setta array note relative al tono base BaseNote

            Case Form1.Chords.Sus2                          ' Suspended Second
                ChordNotes = {0, 2, 7}
            Case Form1.Chords.Sus4                          ' Suspended Fourth
                ChordNotes = {0, 5, 7}
            Case Form1.Chords.Major                         ' Major Triad
                ChordNotes = {0, 4, 7}
            Case Form1.Chords.Major6                        ' Major Sixth
                ChordNotes = {0, 4, 7, 9}
            Case Form1.Chords.Major7                        ' Major Seventh
                ChordNotes = {0, 4, 7, 10}
            Case Form1.Chords.Major7plus                    ' Major Seventh raised
                ChordNotes = {0, 4, 7, 11}
            Case Form1.Chords.Major9                        ' Major Ninth
                ChordNotes = {0, 2, 4, 7, 10}
            Case Form1.Chords.Major9plus                    ' Major Ninth raised
                ChordNotes = {0, 2, 4, 7, 11}
            Case Form1.Chords.Major69                       ' Major Sixth Ninth
                ChordNotes = {0, 2, 4, 7, 9}
            Case Form1.Chords.Major79                       ' Major Seventh Ninth
                ChordNotes = {0, 2, 4, 7, 10}
            Case Form1.Chords.Major11                       ' Major Eleventh
                ChordNotes = {0, 2, 4, 5, 7, 10}
            Case Form1.Chords.Major11plus                   ' Major Eleventh raised
                ChordNotes = {0, 2, 4, 5, 7, 11}
            Case Form1.Chords.Major13                       ' Major Thirteenth
                ChordNotes = {0, 2, 4, 7, 9, 10}
            Case Form1.Chords.Major13plus                   ' Major Thirteenth raised
                ChordNotes = {0, 2, 4, 7, 9, 11}
            Case Form1.Chords.Minor                         ' Minor Triad
                ChordNotes = {0, 3, 7}
            Case Form1.Chords.Minor6                        ' Minor Sixth
                ChordNotes = {0, 3, 7, 9}
            Case Form1.Chords.Minor7                        ' Minor Seventh
                ChordNotes = {0, 3, 7, 10}
            Case Form1.Chords.Minor7plus                    ' Minor Seventh raised
                ChordNotes = {0, 3, 7, 11}
            Case Form1.Chords.Minor9                        ' Minor Ninth
                ChordNotes = {0, 2, 3, 7, 10}
            Case Form1.Chords.Minor9plus                    ' Minor Ninth raised
                ChordNotes = {0, 2, 3, 7, 11}
            Case Form1.Chords.Minor69                       ' Minor Sixth Ninth
                ChordNotes = {0, 2, 3, 7, 9}
            Case Form1.Chords.Minor79                       ' Minor Seventh Ninth
                ChordNotes = {0, 2, 3, 7, 10}
            Case Form1.Chords.Minor11                       ' Minor Eleventh
                ChordNotes = {0, 2, 3, 5, 7, 10}
            Case Form1.Chords.Minor11plus                   ' Minor Eleventh raised
                ChordNotes = {0, 2, 3, 5, 7, 11}
            Case Form1.Chords.Minor13                       ' Minor Thirteenth
                ChordNotes = {0, 2, 3, 7, 9, 10}
            Case Form1.Chords.Minor13plus                   ' Minor Thirteenth raised
                ChordNotes = {0, 2, 3, 7, 9, 11}

            Case Form1.Chords.Augmented                     ' Augmented Triad
                ChordNotes = {0, 4, 8}
            Case Form1.Chords.Augmented6                    ' Augmented Sixth  
                ChordNotes = {0, 4, 8, 9}
            Case Form1.Chords.Augmented7                    ' Augmented Seventh 
                ChordNotes = {0, 4, 8, 10}
            Case Form1.Chords.Augmented7plus                ' Augmented Seventh raised 
                ChordNotes = {0, 4, 8, 11}
            Case Form1.Chords.Augmented9                    ' Augmented Ninth
                ChordNotes = {0, 2, 4, 8, 10}
            Case Form1.Chords.Augmented9plus                ' Augmented Ninth raised
                ChordNotes = {0, 2, 4, 8, 11}
            Case Form1.Chords.Augmented69                   ' Augmented Sixth Ninth
                ChordNotes = {0, 2, 4, 8, 9}
            Case Form1.Chords.Augmented79                   ' Augmented Seventh Ninth
                ChordNotes = {0, 2, 4, 8, 10}

            Case Form1.Chords.Diminished                    ' Diminished Triad
                ChordNotes = {0, 3, 6}
            Case Form1.Chords.Diminished6                   ' Diminished Sixth 
                ChordNotes = {0, 3, 6, 9}
            Case Form1.Chords.Diminished7                   ' Diminished Seventh 
                ChordNotes = {0, 3, 6, 10}
            Case Form1.Chords.Diminished7plus               ' Diminished Seventh raised
                ChordNotes = {0, 3, 6, 11}
            Case Form1.Chords.Diminished9                   ' Diminished Ninth 
                ChordNotes = {0, 2, 3, 6, 10}
            Case Form1.Chords.Diminished9plus               ' Diminished Ninth raised
                ChordNotes = {0, 2, 3, 6, 11}
            Case Form1.Chords.Diminished69                  ' Diminished Sixth Ninth 
                ChordNotes = {0, 2, 3, 6, 9}
            Case Form1.Chords.Diminished79                  ' Diminished Seventh Ninth 
                ChordNotes = {0, 2, 3, 6, 10}

            Case Form1.Chords.SevenNotes                    ' All White notes
                ChordNotes = {0, 2, 4, 5, 7, 9, 11}

            Case Form1.Chords.AllNotes                      ' All notes
                ChordNotes = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11}

        End Select

        '---------------------------------------------------------------------
        EnabledNotesCount = 0
        ' The range is shifted up by BaseNote, so it keeps its width of LastNote - FirstNote + 1
        ' keys. Example: FirstNote 60, LastNote 72, BaseNote 2 and Major {0, 4, 7} scan 62 to 74
        ' and enable 62, 66, 69 and 74, so EnabledNotesCount is 4.
        For nn As Integer = FirstNote + BaseNote To LastNote + BaseNote
            For i As Integer = 0 To ChordNotes.Length - 1
                ' Matching is by pitch class, so every octave of each chord tone in range is
                ' enabled, and EnabledNotes stays in ascending order. Mod keeps the sign of nn, so
                ' a negative nn never matches.
                If (nn Mod 12) = ((BaseNote + ChordNotes(i)) Mod 12) Then
                    ' EnabledNotes must hold at least LastNote - FirstNote + 1 entries, which is
                    ' the count when every key matches, as with AllNotes.
                    EnabledNotes(EnabledNotesCount) = nn
                    EnabledNotesCount += 1
                    ' Stop at the first matching offset so each key is stored only once.
                    Exit For
                End If
            Next
        Next
        '---------------------------------------------------------------------

    End Sub


    ' Calculate the NoteID in three ways:
    '-----------------------------------------------------------------------------------
    '   NaN -> NoteID = 0
    '   Less than zero -> NoteID = -1
    '   Otherwise -> the enabled note at that position
    '-----------------------------------------------------------------------------------
    Private Function CalcNoteID(NormalizedValue As Single) As Int32
        '-----------------------------------------------------------------  NaN
        If Single.IsNaN(NormalizedValue) Then
            ' NaN maps to 0, not -1, so callers must reject NaN themselves rather than rely on the
            ' negative check.
            Return 0
        Else
            ' CType to Int32 rounds to the nearest whole number, with halves going to the even
            ' one. With 4 enabled notes, a value of 0.5 gives 1.5 and picks index 2, while 0.4
            ' gives 1.2 and picks index 1. The value is expected in 0 to 1, because only products
            ' inside 0 .. EnabledNotesCount - 1 are valid indexes.
            Dim NoteID = CType(NormalizedValue * (EnabledNotesCount - 1), Int32)
            ' Small negative inputs still round to 0. For example, -0.1 with 4 notes gives -0.3
            ' and returns the lowest note; -1 comes back only once the product goes below -0.5.
            If NoteID < 0 OrElse NoteID >= EnabledNotesCount Then
                '-----------------------------------------------------------------  Less than zero, or no enabled note
                Return -1
            Else
                '-----------------------------------------------------------------  Enabled note
                Return EnabledNotes(NoteID)
            End If
        End If
    End Function

    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------
    '                                       SYNTH
    '----------------------------------------------------------------------------------------------------
    '----------------------------------------------------------------------------------------------------


    '----------------------------------------------------------------------------------------------------

    '----------------------------------------------------------------------------------------------------

    Private Sub ThereminPlayer_PlayPizzicato(volume As Single, NormalizedValue As Single)

        ' Without a synthesizer, every call is ignored.
        If synth1 Is Nothing Then Exit Sub
        ' NaN is rejected here, before CalcNoteID, so the 0 it would return for NaN is never
        ' played from this path.
        If Single.IsNaN(NormalizedValue) Then Exit Sub

        '------------------------------------------------------------------------------- return values:
        '   NaN = 0
        '   Less than zero = -1
        '   Otherwise = NoteID
        Dim NoteID = CalcNoteID(NormalizedValue)
        ' Negative results play nothing and leave TunerNote and OldNoteID as they were.
        If NoteID < 0 Then Exit Sub
        TunerNote = NoteID
        ' volume is expected in 0 to 1 and becomes a MIDI velocity of 0 to 127; 0.5 gives 63.5,
        ' which rounds to the even 64.
        Dim vol = CType(volume * 127, Int32)

        ' A new note first releases the previous one and then triggers the new one. The same note
        ' is retriggered on every call, so each reading plucks again.
        If NoteID <> OldNoteID Then
            If OldNoteID >= 0 Then PlayingNotes_Release(OldNoteID)
            PlayingNotes_Retrigger(NoteID, vol)
            OldNoteID = NoteID
        Else
            PlayingNotes_Retrigger(NoteID, vol)
        End If

    End Sub


End Class
