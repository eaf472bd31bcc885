' Gathers stateless helpers for forms: conversion between text and bytes in the system default
' encoding, keypress filters that return True for characters outside an allowed set, a reset of
' TextBox colors, a fixed color cycle, and a split of a number into four bytes. The class keeps no
' fields, so every instance gives the same results and the methods can be called in any order.
Imports System.Drawing
Imports System.Windows.Forms

Public Class clsGeneral

    ''' <summary>
    ''' Hashes the empty output of a fresh StringBuilder, so every instance returns the same hash
    ''' code.
    ''' </summary>
    Public Overrides Function GetHashCode() As Integer
        Dim mysb As New System.Text.StringBuilder
        Return mysb.ToString.GetHashCode

    End Function

    ''' <summary>
    ''' Assigns a new array to mybuf rather than filling the caller's array, which is why the
    ''' parameter is ByRef.
    ''' </summary>
    Public Sub DefaultStringToByte(ByRef mystr As String, ByRef mybuf() As Byte)
        mybuf = System.Text.Encoding.Default.GetBytes(mystr)

    End Sub

    ''' <summary>
    ''' If decoding throws, for example when bytes is Nothing, Nothing is returned instead of text.
    ''' </summary>
    Public Function DefaultBytesToString(ByRef bytes() As Byte) As String
        ' Convert bytes to string  
        Try
            Return System.Text.Encoding.Default.GetString(bytes)

        Catch ex As Exception
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Same result as remoteconn Or comopen: a remote connection counts as open whatever comopen
    ''' says.
    ''' </summary>
    Public Function CheckCommOpen(remoteconn As Boolean, comopen As Boolean) As Boolean

        If remoteconn = False Then
            If comopen = False Then
                Return False
            Else
                Return True
            End If

        Else
            Return True

        End If

    End Function

    ''' <summary>
    ''' True means ch is neither a digit (codes 48-57) nor backspace (8); 'a' gives True, while '7'
    ''' and backspace give False.
    ''' </summary>
    Public Function chkNumber(ByVal ch As Char) As Boolean
        If (Asc(ch) < 48 Or Asc(ch) > 57) And (Asc(ch) <> 8) Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function chkHex(ByVal ch As Char) As Boolean
        ' Adds A-F (65-70) and a-f (97-102) to the allowed set, so 'c' gives False and 'g' gives
        ' True.
        If ((Asc(ch) < 48 Or Asc(ch) > 57) And (Asc(ch) < 65 Or Asc(ch) > 70) And _
                    (Asc(ch) < 97 Or Asc(ch) > 102) And (Asc(ch) <> 8)) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' separator is a character code compared with Asc(ch), not a Char; passing 46 lets '.' through
    ''' alongside digits and backspace.
    ''' </summary>
    Public Function chkSingle(ByVal ch As Char, separator As Integer) As Boolean

        If (Asc(ch) < 48 Or Asc(ch) > 57) And (Asc(ch) <> 8) And (Asc(ch) <> separator) Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function CleanErrorList(ByRef mylist As List(Of Object), defcol As Drawing.Color) As Boolean
        Dim myTB As TextBox

        ' Each item is cast to TextBox as it is read, so any other object in the list throws
        ' InvalidCastException before the list is cleared.
        For Each myTB In mylist
            myTB.ForeColor = defcol

        Next
        mylist.Clear()
    End Function

    Public Function SetColor(src As Color) As Color
        ' complementari
        Select Case src
            Case Color.Lavender
                Return Color.LawnGreen
            Case Color.LawnGreen
                Return Color.Lavender

            Case Color.Silver
                Return Color.Red
            Case Color.Red
                Return Color.Orange
            Case Color.Orange
                Return Color.Silver

        End Select

    End Function

    ''' <summary>
    ''' Writes v into arr(0)..arr(3), lowest byte first: 16909060 gives arr(3)=1, arr(2)=2,
    ''' arr(1)=3, arr(0)=4. A negative v, or one of 4294967296 or more, overflows a Byte and gives
    ''' False, possibly after some bytes were written; an array shorter than four also gives False.
    ''' </summary>
    Public Function CreaArray(v As Long, ByRef arr() As Byte) As Boolean

        Try
            Dim q1 As Long = 0
            Dim r1 As Long = 0
            q1 = v \ 16777216
            arr(3) = q1
            r1 = v Mod 16777216
            q1 = r1 \ 65536
            arr(2) = q1
            r1 = r1 Mod 65536
            q1 = r1 \ 256
            arr(1) = q1
            r1 = r1 Mod 256
            arr(0) = r1

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub chkFrameW()
        ' GetValue returns the default Nothing when the value is absent, which the If reads as
        ' False, so the second message is shown.
        If _
            My.Computer.Registry.GetValue( _
                    "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\.NETFramework", _
                    "TestValue", _
                     Nothing) Then
            MsgBox("Negative statement here")
        Else
            MsgBox("Positive statement here")

        End If

    End Sub


End Class
