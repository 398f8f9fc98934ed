Option Explicit On
Option Strict On

Imports System
Imports System.IO

''' <summary>
''' Counts come from either StringContents or OpenFile; each one resets them, so the last call
''' decides what the properties report.
''' </summary>
Public Class StringProcessor

    Private mintCharacters As Integer
    Private mintWords As Integer
    Private mintSentences As Integer
    Private mintParagraphs As Integer

    Private mstrString As String

    Public Sub New()
        'Empty content
    End Sub

    'Read Only Characters
    Public ReadOnly Property Characters() As Integer
        Get
            Return mintCharacters
        End Get
    End Property

    'Read Only Words
    Public ReadOnly Property Words() As Integer
        Get
            Return mintWords
        End Get
    End Property

    'Read Only Sentences
    '(Periods)
    Public ReadOnly Property Sentences() As Integer
        Get
            Return mintSentences
        End Get
    End Property

    'Read Only Paragraphs
    Public ReadOnly Property Paragraphs() As Integer
        Get
            Return mintParagraphs
        End Get
    End Property

    'Save string to local variable
    Public Property StringContents() As String
        Get
            Return mstrString
        End Get
        Set(ByVal Value As String)
            ' Words are one plus every space and tab, so two spaces in a row add two words and a
            ' line feed never splits words. For example, "a b.\nc" gives 6 characters, 2 words, 1
            ' sentence and 1 paragraph.
            Dim intCount As Integer 'Loop Index
            Dim intLength As Integer 'Length of String
            Dim strCharacter As String 'Current Character

            'Reset the counts
            mintCharacters = 0
            mintWords = 0
            mintSentences = 0
            mintParagraphs = 0

            'Store string value into variable
            'for use in analysis of the string
            'And for outside use
            mstrString = Value

            'Count words from string
            intLength = Value.Length

            'Check if it is an empty string
            If intLength > 0 Then

                'Automatically if length is 1 or more
                mintWords += 1

            End If

            ' With a Nothing value, reading Length above has already thrown, leaving the counts at
            ' zero and the contents Nothing.
            For intCount = 0 To intLength - 1
                'Increment character count
                mintCharacters += 1
                strCharacter = Value.Substring(intCount, 1)

                'If it's a space, count as a word
                If strCharacter = " " Then
                    mintWords += 1

                End If

                'If it's a tab, count as a word
                If strCharacter = ControlChars.Tab Then
                    mintWords += 1

                End If

                'Count Sentences
                If strCharacter = "." Then
                    mintSentences += 1
                End If

                'Count Paragraphs

                If strCharacter = ControlChars.Lf Then
                    ' Only line feeds count, so text with no Lf reports 0 paragraphs.
                    mintParagraphs += 1

                End If

            Next

        End Set
    End Property

    ''' <summary>
    ''' ReadLine drops line terminators, so they add no characters, and every line, even an empty
    ''' one, adds one paragraph and one word.
    ''' </summary>
    Public Sub OpenFile(ByVal pstrFileName As String)
        Dim objStream As StreamReader
        Dim intLength As Integer
        Dim intCount As Integer
        Dim strCharacter As String
        Dim strLine As String

        ' If the file cannot be opened this throws before the counts are reset, so the earlier
        ' counts remain.
        objStream = New StreamReader(pstrFileName)
        mintCharacters = 0
        mintWords = 0
        mintSentences = 0
        mintParagraphs = 0

        'Read the first line
        strLine = objStream.ReadLine

        'Read until the end of the file
        While strLine IsNot Nothing

            'Keep track of number of paragraphs
            mintParagraphs += 1

            'Determine Length of String
            intLength = strLine.Length

            'Each line counts as a word
            mintWords += 1

            'For Each Character
            For intCount = 0 To intLength - 1

                'Increment Total Characters
                mintCharacters += 1

                'Extract the current character
                strCharacter = strLine.Substring(intCount, 1)

                'If it's a space, count as a word
                If strCharacter = " " Then

                    mintWords += 1

                End If

                'If it's a tab, count as a word
                If strCharacter = ControlChars.Tab Then

                    mintWords += 1

                End If

                'If it's a period, count as a sentence
                If strCharacter = "." Then

                    mintSentences += 1

                End If

            Next
            ' Lines are joined with no separator and added after whatever StringContents already
            ' held, while the counts cover only this file.
            mstrString &= strLine

            strLine = objStream.ReadLine
        End While

        objStream.Close()

    End Sub

End Class

'StringProcessor
