Imports System.IO
''' <summary>
''' Lines are parsed one by one: a ";" anywhere starts a comment, and section and key names match
''' case-sensitively.
''' </summary>
Public Class clsINI


    ''' <summary>
    ''' Returns a section's key names in file order, duplicates included. A missing section gives an
    ''' empty array, and any failure returns the keys collected so far.
    ''' </summary>
    Public Shared Function INIRead(ByVal INIPath As String, ByVal SectionName As String) As String()
        Dim retVal(-1) As String
        Try
            Dim s() As String = System.IO.File.ReadAllLines(INIPath)
            Dim i As Integer
            Dim found As Boolean = False
            For i = 0 To s.Length - 1
                Dim ss As String = s(i).Trim()
                'if it has a comment, strip it
                If ss.IndexOf(";") <> -1 Then ss = ss.Substring(0, ss.IndexOf(";"))
                If ss.StartsWith("[") Then
                    If getSezione(ss) = SectionName Then
                        found = True
                        Exit For
                    End If
                End If
            Next
            ' The first loop exits on the match, so i holds the header's index and the scan starts
            ' on the line after it.
            For ii = i + 1 To s.Length - 1
                If (found) Then
                    Dim ss As String = s(ii).Trim()
                    'if it has a comment, strip it
                    If ss.IndexOf(";") <> -1 Then ss = ss.Substring(0, ss.IndexOf(";"))
                    'this would be another section
                    If ss.StartsWith("[") Then Return retVal
                    'only inspect the line if it has an "=" 
                    If ss.IndexOf("=") <> -1 Then
                        Dim sz1 As String = getKey(ss)
                        ' Grows the array by one slot per key, e.g. length 2 becomes 3 and the key
                        ' goes in slot 2.
                        ReDim Preserve retVal(retVal.Length)
                        retVal(retVal.Length - 1) = sz1
                    End If
                End If

            Next
            Return retVal
        Catch ex As Exception

        End Try
        Return retVal
    End Function
    ''' <summary>
    ''' Returns the first matching key's value within the section, or DefaultValue when
    ''' nothing matches or the file cannot be read.
    ''' </summary>
    Public Shared Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal DefaultValue As String) As String
        Try
            Dim s() As String = System.IO.File.ReadAllLines(INIPath)
            Dim i As Integer
            Dim found As Boolean = False
            For i = 0 To s.Length - 1
                Dim ss As String = s(i).Trim()
                'if it has a comment, strip it
                If ss.IndexOf(";") <> -1 Then ss = ss.Substring(0, ss.IndexOf(";"))
                If ss.StartsWith("[") Then
                    found = getSezione(ss) = SectionName
                ElseIf found AndAlso ss.IndexOf("=") <> -1 Then
                    If getKey(ss) = KeyName Then
                        Return getValue(ss)
                    End If
                End If
            Next
            Return DefaultValue
        Catch ex As Exception

        End Try
        Return DefaultValue
    End Function
    ''' <summary>
    ''' Any exception is swallowed, so the caller gets no signal that the write failed.
    ''' </summary>
    Public Shared Sub INIWrite(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String)
        Try
            If Not System.IO.File.Exists(INIPath) Then
                Dim s(1) As String
                s(0) = "[" & SectionName & "]"
                s(1) = KeyName & "=" & TheValue
                System.IO.File.WriteAllLines(INIPath, s)
                Return
            End If
            Dim ss() As String = System.IO.File.ReadAllLines(INIPath)
            Dim sectionFound As Boolean = False
            Dim i As Integer
            For i = 0 To ss.Length - 1
                Dim l As String = ss(i).Trim()
                'if it has a comment, strip it
                If l.IndexOf(";") <> -1 Then l = l.Substring(0, l.IndexOf(";"))
                If l.StartsWith("[") Then
                    If getSezione(l) = SectionName Then
                        sectionFound = True
                        Exit For
                    End If
                End If
            Next
            If sectionFound Then
                For ii = i + 1 To ss.Length - 1
                    Dim l As String = ss(ii).Trim()
                    'if it has a comment, strip it
                    If l.IndexOf(";") <> -1 Then l = l.Substring(0, l.IndexOf(";"))
                    'if this is another section, insert the new key before this line
                    If l.StartsWith("[") Then
                        'resize the file
                        ReDim Preserve ss(ss.Length)
                        ' Shifts lines from ii onward down one slot so the key ends its section,
                        ' e.g. [A], x=1, [B] becomes [A], x=1, k=v, [B].
                        For iii = ss.Length - 1 To ii + 1 Step -1
                            ss(iii) = ss(iii - 1)
                        Next iii
                        'add the key
                        Dim keyLine As String = KeyName & "=" & TheValue
                        ss(ii) = keyLine
                        'save and exit
                        System.IO.File.WriteAllLines(INIPath, ss)
                        Return
                    End If
                    'only inspect the line if it has an "=" 
                    If l.IndexOf("=") <> -1 Then
                        'identify the key
                        If getKey(l) = KeyName Then
                            'replace the key
                            Dim keyLine As String = KeyName & "=" & TheValue
                            ' The whole line is rewritten, so any trailing comment on it is lost.
                            ss(ii) = keyLine
                            'save and exit
                            System.IO.File.WriteAllLines(INIPath, ss)
                            Return
                        End If
                    End If
                Next
            End If
            'either no header is present, or this is a new key for the section
            'if the section was found, then the last line needs to be added
            If sectionFound Then
                ' The section is last in the file and lacks the key, so the key is appended.
                ReDim Preserve ss(ss.Length)
                ss(ss.Length - 1) = KeyName & "=" & TheValue
            Else
                ' No section found: length n becomes n+2, with the header at n and the key at n+1.
                ReDim Preserve ss(ss.Length + 1)
                ss(ss.Length - 2) = "[" & SectionName & "]"
                ss(ss.Length - 1) = KeyName & "=" & TheValue
            End If
            System.IO.File.WriteAllLines(INIPath, ss)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' "[Main]" gives "Main". Without a "]" Substring throws and the caller's Catch takes over.
    ''' </summary>
    Private Shared Function getSezione(ByVal s As String) As String
        Dim stz As Integer = s.IndexOf("[")
        Dim enz As Integer = s.IndexOf("]")
        Return s.Substring(stz + 1, enz - stz - 1)
    End Function
    Private Shared Function getKey(ByVal s As String) As String
        Dim eq As Integer = s.IndexOf("=")
        Return s.Substring(0, eq).Trim()
    End Function
    ''' <summary>
    ''' Only the first "=" splits, so "a=b=c" gives "b=c".
    ''' </summary>
    Private Shared Function getValue(ByVal s As String) As String
        Dim eq As Integer = s.IndexOf("=")
        Return s.Substring(eq + 1).Trim()
    End Function
    Public Shared Sub INI_SCRIVI(ByVal pstrFile As String, ByVal pstrSezione As String, ByVal pstrChiave As String, ByVal pstrValore As String)
        INIWrite(pstrFile, pstrSezione, pstrChiave, pstrValore)
    End Sub
    Public Shared Function INI_LEGGI(ByVal pstrFile As String, ByVal pstrSezione As String, ByVal pstrChiave As String, ByVal pstrDefault As String) As String
        Return INIRead(pstrFile, pstrSezione, pstrChiave, pstrDefault)
    End Function
    Public Shared Function INI_LEGGI(ByVal pstrFile As String, ByVal pstrSezione As String) As String()
        Return INIRead(pstrFile, pstrSezione)
    End Function
End Class
