' Turns one raw log entry into an encrypted ITAssetTool.DataType.Evento. The source and the event
' id are split out of Type_tmp. For a fixed set of ids, Message is decrypted with Me.pippa, split
' into lines, and fields are taken from fixed line positions, with a separate table of line
' numbers for each id. Several ids retry with a second table when a key field comes back empty or,
' for 4634, non-numeric. Every field, plus the computer name, Message and Data, is then encrypted
' with Me.pippa and packed into one Evento, and an id that is empty after trimming yields Nothing.
Imports System.Data.SQLite
Imports System.Security.Cryptography

Partial Public Class Database

    ''' <summary>
    ''' The parameters carry no types, so they are Object and every string call on them is resolved
    ''' at run time; the result is either an Evento or Nothing.
    ''' </summary>
    Public Function Convert_event_to_new(Computername, Type_tmp, Message, Data)
        ' The computer name is trimmed first, so the encrypted value never carries surrounding
        ' whitespace; this runs even on the path that returns Nothing.
        Computername = Computername.Trim
        ' Type_tmp is expected to hold at least two pieces separated by a null character: piece 0
        ' becomes source and piece 1 the event id, both trimmed, and any further pieces are
        ' ignored.
        Dim type As String() = Split(Type_tmp, vbNullChar)
        Dim source As String = Trim(type(0))
        Dim id As String = Trim(type(1))
        ' Every extracted field starts as a single null character. An id outside the handled list,
        ' or a line position that does not exist, leaves this one-character placeholder in place,
        ' and it is still encrypted and stored. Because the placeholder has Length 1, the later
        ' Length = 0 fallback checks fire only when a line was found but yielded an empty string,
        ' not when the line was missing.
        Dim level As String = vbNullChar
        Dim user As String = vbNullChar
        Dim log_type As String = vbNullChar
        Dim description As String = vbNullChar
        Dim Category As String = vbNullChar

        ' An id that is empty after trimming skips all parsing and returns Nothing. Any other id,
        ' handled below or not, produces an Evento.
        If id.Length > 0 Then
            If id = 551 Then
                ' The decryption call sits outside the Try blocks, so an exception from it reaches
                ' the caller. The per-field Try blocks silently keep the previous value when a
                ' line index lies past the end of vet.
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    ' This is the pattern used for most fields. For the line "abc\def\ghi",
                    ' LastIndexOf gives 7 and Substring(8).Trim gives "ghi". A line with no
                    ' backslash gives -1, so Substring(0) keeps the whole line, trimmed.
                    Dim last_index As Integer = vet(2).LastIndexOf("\")
                    log_type = vet(2).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    description = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                source = vbNullChar
            End If
            If id = 4634 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    log_type = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(5).LastIndexOf("\")
                    description = vet(5).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    user = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                If IsNumeric(user) = False Then
                    Try
                        Dim last_index As Integer = vet(4).LastIndexOf("\")
                        log_type = vet(4).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(5).LastIndexOf("\")
                        description = vet(5).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If id = 4624 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(18).LastIndexOf("\")
                    log_type = vet(18).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(19).LastIndexOf("\")
                    description = vet(19).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(32).LastIndexOf("\")
                    level = vet(32).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(9).LastIndexOf("\")
                    user = vet(9).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    ' Category takes the text after the first "@": for "a@b@c", IndexOf gives 1
                    ' and Substring(2) gives "b@c". With no "@", IndexOf is -1 and the whole
                    ' trimmed line is kept.
                    Dim location As Integer = vet(36).IndexOf("@")
                    Category = vet(36).Substring(location + 1).Trim
                Catch ex As Exception
                End Try
                If user.Length = 0 Then
                    Try
                        Dim last_index As Integer = vet(12).LastIndexOf("\")
                        log_type = vet(12).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(13).LastIndexOf("\")
                        description = vet(13).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(23).LastIndexOf("\")
                        level = vet(23).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim location As Integer = vet(27).IndexOf("@")
                        Category = vet(27).Substring(location + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If id = 4740 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(5).LastIndexOf("\")
                    description = vet(5).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(13).LastIndexOf("\")
                    level = vet(13).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    user = vbNullChar
                Catch ex As Exception
                End Try
            End If
            If id = 4720 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            If id = 4722 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            If id = 4723 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(5).LastIndexOf("\")
                    description = vet(5).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(13).LastIndexOf("\")
                    level = vet(13).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                user = vbNullChar
            End If
            ' 4724 follows the two-line layout of 4720.
            If id = 4724 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            ' 4725 follows the two-line layout of 4720.
            If id = 4725 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            ' 4726 follows the two-line layout of 4720.
            If id = 4726 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            ' 4727 follows the two-line layout of 4720.
            If id = 4727 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            ' 4728 follows the two-line layout of 4720.
            If id = 4728 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            If id = 4729 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(5).LastIndexOf("\")
                    description = vet(5).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(13).LastIndexOf("\")
                    level = vet(13).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    user = vbNullChar
                Catch ex As Exception
                End Try
            End If
            ' 4730 follows the two-line layout of 4720.
            If id = 4730 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            ' 4767 follows the two-line layout of 4720.
            If id = 4767 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    log_type = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(11).LastIndexOf("\")
                    description = vet(11).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                level = vbNullChar
                user = vbNullChar
            End If
            If id = 4625 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(12).LastIndexOf("\")
                    log_type = vet(12).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(13).LastIndexOf("\")
                    description = vet(13).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(26).LastIndexOf("\")
                    level = vet(26).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(8).LastIndexOf("\")
                    user = vet(8).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim location As Integer = vet(30).IndexOf("@")
                    Category = vet(30).Substring(location + 1).Trim
                Catch ex As Exception
                End Try
                If user.Length = 0 Then
                    Try
                        Dim last_index As Integer = vet(12).LastIndexOf("\")
                        log_type = vet(12).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(13).LastIndexOf("\")
                        description = vet(13).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(23).LastIndexOf("\")
                        level = vet(23).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim location As Integer = vet(22).IndexOf("@")
                        Category = vet(22).Substring(location + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If id = 528 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(2).LastIndexOf("\")
                    log_type = vet(2).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    description = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(14).LastIndexOf("\")
                    level = vet(14).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(8).LastIndexOf("\")
                    user = vet(8).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    Category = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                If level.Length = 0 Then
                    Try
                        Dim last_index As Integer = vet(2).LastIndexOf("\")
                        log_type = vet(2).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(4).LastIndexOf("\")
                        description = vet(4).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(14).LastIndexOf("\")
                        level = vet(14).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim location As Integer = vet(22).IndexOf("@")
                        Category = vet(22).Substring(location + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If id = 529 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    log_type = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(6).LastIndexOf("\")
                    description = vet(6).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(14).LastIndexOf("\")
                    level = vet(14).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(8).LastIndexOf("\")
                    user = vet(8).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(10).LastIndexOf("\")
                    Category = vet(10).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                If level.Length = 0 Then
                    Try
                        Dim last_index As Integer = vet(2).LastIndexOf("\")
                        log_type = vet(2).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(4).LastIndexOf("\")
                        description = vet(4).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(14).LastIndexOf("\")
                        level = vet(14).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(10).LastIndexOf("\")
                        Category = vet(10).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If id = 644 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(2).LastIndexOf("\")
                    log_type = vet(2).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    description = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(28).LastIndexOf("\")
                    level = vet(28).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(8).LastIndexOf("\")
                    user = vet(8).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                If level.Length = 0 Then
                    Try
                        Dim last_index As Integer = vet(2).LastIndexOf("\")
                        log_type = vet(2).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(4).LastIndexOf("\")
                        description = vet(4).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(14).LastIndexOf("\")
                        level = vet(14).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim last_index As Integer = vet(8).LastIndexOf("\")
                        user = vet(8).Substring(last_index + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Trim(id) = 4647 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    log_type = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(5).LastIndexOf("\")
                    description = vet(5).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
            End If
            If Trim(id) = 538 Then
                Dim vet() = AES.AES_Decrypt(Message, Me.pippa).Split(vbCrLf)
                Try
                    Dim last_index As Integer = vet(2).LastIndexOf("\")
                    log_type = vet(2).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(4).LastIndexOf("\")
                    description = vet(4).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim last_index As Integer = vet(8).LastIndexOf("\")
                    user = vet(8).Substring(last_index + 1).Trim
                Catch ex As Exception
                End Try
            End If
            ' From here on, every field is encrypted with Me.pippa, including any placeholder left
            ' from above.
            Computername = AES.AES_Encrypt(Computername, Me.pippa)
            source = AES.AES_Encrypt(source, Me.pippa)
            ' id and user are trimmed again before encryption. log_type is lowercased first, so
            ' "Logon" and "logon" become the same text before encryption.
            id = AES.AES_Encrypt(Trim(id), Me.pippa)
            log_type = AES.AES_Encrypt(log_type.ToLower, Me.pippa)
            user = AES.AES_Encrypt(Trim(user), Me.pippa)
            ' Category keeps only the part after its last backslash: "x\y\z" splits into three
            ' pieces and keeps "z". The "@" branches can leave a backslash in Category, while the
            ' placeholder contains none and passes through unchanged.
            If Category.Contains("\") Then
                Dim vettore() As String = Category.Split("\")
                Category = vettore(vettore.Length - 1)
            End If
            Category = AES.AES_Encrypt(Category, Me.pippa)
            description = AES.AES_Encrypt(description, Me.pippa)
            level = AES.AES_Encrypt(level, Me.pippa)
            ' Message and Data are encrypted exactly as received; the decrypted lines in vet are
            ' used only for extraction and are never stored.
            Message = AES.AES_Encrypt(Message, Me.pippa)
            Data = AES.AES_Encrypt(Data, Me.pippa)
            ' The Evento is built only from encrypted values. Data fills two constructor
            ' arguments, and the last argument is 0.
            Dim Evento As New ITAssetTool.DataType.Evento(Computername, id, user, source, log_type, description, Category, level, Message, Data, Data, 0)
            Return Evento
        Else
            ' This is reached only when id is empty after trimming, so nothing was parsed or
            ' encrypted.
            Return Nothing
        End If
    End Function

End Class
