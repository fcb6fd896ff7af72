' Builds one Evento from a stored event record by decrypting its message text and pulling fields
' from fixed line positions. Convert_event_to_new_Unencrypted first splits Type_tmp into a data
' label and an event ID. For each recognised ID it decrypts Message with AES_Decrypt and the pippa
' key, splits the plain text with vbCrLf, and keeps the text after a colon on chosen lines. Each
' read sits in its own empty Try, so a short or differently shaped message only leaves that field
' at its NEW_LINE default. The process path is then cut to its last segment, and everything is
' passed to the Evento constructor; an empty ID returns Nothing instead.
Imports System.Data.SQLite

Imports System.Management
Imports System.Security.Cryptography
Imports CommonLibrary.ITAssetTool.DataType


Partial Public Class Database
    ''' <summary>
    ''' Parameters have no declared type, so they bind late as Object. Computername must not be
    ''' Nothing, because ToString is called on it. Type_tmp must contain NEW_LINE at least once, or
    ''' reading tmptype(1) throws outside any Try. Callers must check the result for Nothing, which
    ''' is returned when the ID part is empty after trimming.
    ''' </summary>
    Public Function Convert_event_to_new_Unencrypted(ByVal Computername, ByVal Type_tmp, ByVal Message, ByVal Data)
        ' Left unassigned until one of the two closing branches sets it.
        Dim Evento As ITAssetTool.DataType.Evento
        ' A late-bound ToString on a Nothing argument throws NullReferenceException here, before
        ' any parsing.
        Computername = Computername.ToString
        ' Part 0 of Type_tmp becomes eData and part 1 the event ID. Any further parts are ignored.
        Dim tmptype() As String = Split(Type_tmp, NEW_LINE)
        Dim eData As String = Trim(tmptype(0))
        ' Trim drops spaces around the ID, so the numeric comparisons below see only the digits.
        Dim Event_ID As String = Trim(tmptype(1))
        ' These five fields start as NEW_LINE. That default is what reaches the Evento for any
        ' field that no branch fills or whose read throws. The later Length = 0 and IsNumeric
        ' checks test these same variables.
        Dim Category As String = NEW_LINE
        Dim Message_Add As String = NEW_LINE
        Dim Source As String = NEW_LINE
        Dim Evt_Type As String = NEW_LINE
        Dim Process_Name As String = NEW_LINE


        ' A non-empty ID is compared with numbers below, which converts the string. A non-numeric
        ' ID therefore throws at the first comparison, since that comparison is not inside any
        ' Try.
        If Event_ID.Length > 0 Then


            ' Each ID has its own If rather than ElseIf, but Event_ID holds one value, so at most
            ' one block runs. Every block decrypts Message afresh and reads its own set of line
            ' indices.
            If Event_ID = 551 Then
                Dim msga() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    ' This pattern repeats through the method. LastIndexOf finds the last colon
                    ' and Substring keeps the trimmed text after it, so "a: b: c" gives "c". A
                    ' line with no colon returns -1, so Substring(0) keeps the whole line. An
                    ' index past the array end throws IndexOutOfRangeException; the empty Catch
                    ' swallows it and the field keeps its previous value.
                    Dim tmpa As Int64 = msga(2).LastIndexOf(":")
                    Message_Add = msga(2).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msga(4).LastIndexOf(":")
                    Source = msga(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                ' For this ID, eData is overwritten with the literal "Error" instead of the first
                ' part of Type_tmp.
                eData = "Error"
            End If
            If Event_ID = 4634 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msg(4).LastIndexOf(":")
                    Message_Add = msg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(5).LastIndexOf(":")
                    Source = msg(5).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(10).LastIndexOf(":")
                    Evt_Type = msg(10).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                If Not IsNumeric(Evt_Type) Then
                    Try
                        Dim tmpa As Int64 = msg(4).LastIndexOf(":")
                        Message_Add = msg(4).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msg(5).LastIndexOf(":")
                        Source = msg(5).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msg(8).LastIndexOf(":")
                        Evt_Type = msg(8).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Event_ID = 4624 Then
                Dim msga() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpi As Int64 = msga(18).LastIndexOf(":")
                    Message_Add = msga(18).Substring(tmpi + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msga(19).LastIndexOf(":")
                    Source = msga(19).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmmp As Int64 = msga(32).LastIndexOf(":")
                    Category = msga(32).Substring(tmmp + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msga(9).LastIndexOf(":")
                    Evt_Type = msga(9).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    ' Unlike the other fields, Process_Name is cut at the first colon (IndexOf),
                    ' so a value holding a drive colon stays whole. For "Label: C:\Dir\app.exe",
                    ' IndexOf gives "C:\Dir\app.exe", whereas LastIndexOf would give
                    ' "\Dir\app.exe".
                    Dim tmps As Int64 = msga(36).IndexOf(":")
                    Process_Name = msga(36).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                If Evt_Type.Length = 0 Then
                    Try
                        Dim tmpi As Int64 = msga(12).LastIndexOf(":")
                        Message_Add = msga(12).Substring(tmpi + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msga(13).LastIndexOf(":")
                        Source = msga(13).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmmp As Int64 = msga(23).LastIndexOf(":")
                        Category = msga(23).Substring(tmmp + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpc As Int64 = msga(8).LastIndexOf(":")
                        Evt_Type = msga(8).Substring(tmpc + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmps As Int64 = msga(27).IndexOf(":")
                        Process_Name = msga(27).Substring(tmps + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Event_ID = 4740 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(5).LastIndexOf(":")
                    Source = msg(5).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msg(13).LastIndexOf(":")
                    Category = msg(13).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Evt_Type = NEW_LINE
                Catch ex As Exception
                End Try

            End If
            If Event_ID = 4720 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4722 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4723 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(5).LastIndexOf(":")
                    Source = msg(5).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msg(13).LastIndexOf(":")
                    Category = msg(13).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4724 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4725 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4726 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4727 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4728 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4729 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(5).LastIndexOf(":")
                    Source = msg(5).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msg(13).LastIndexOf(":")
                    Category = msg(13).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Evt_Type = NEW_LINE
                Catch ex As Exception
                End Try


            End If
            If Event_ID = 4730 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4767 Then
                Dim msg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmps As Int64 = msg(10).LastIndexOf(":")
                    Message_Add = msg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msg(11).LastIndexOf(":")
                    Source = msg(11).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try


                Category = NEW_LINE

                Evt_Type = NEW_LINE


            End If
            If Event_ID = 4625 Then
                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(12).LastIndexOf(":")
                    Message_Add = msgg(12).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(13).LastIndexOf(":")
                    Source = msgg(13).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(26).LastIndexOf(":")
                    Category = msgg(26).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                    Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmps As Int64 = msgg(30).IndexOf(":")
                    Process_Name = msgg(30).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                If Evt_Type.Length = 0 Then
                    Try
                        Dim tmpa As Int64 = msgg(12).LastIndexOf(":")
                        Message_Add = msgg(12).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(13).LastIndexOf(":")
                        Source = msgg(13).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(23).LastIndexOf(":")
                        Category = msgg(23).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                        Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmps As Int64 = msgg(22).IndexOf(":")
                        Process_Name = msgg(22).Substring(tmps + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Event_ID = 528 Then
                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                    Message_Add = msgg(2).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                    Source = msgg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(14).LastIndexOf(":")
                    Category = msgg(14).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                    Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmps As Int64 = msgg(10).LastIndexOf(":")
                    Process_Name = msgg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                If Category.Length = 0 Then
                    Try
                        Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                        Message_Add = msgg(2).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                        Source = msgg(4).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(14).LastIndexOf(":")
                        Category = msgg(14).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                        Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmps As Int64 = msgg(22).IndexOf(":")
                        Process_Name = msgg(22).Substring(tmps + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Event_ID = 529 Then
                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                    Message_Add = msgg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(6).LastIndexOf(":")
                    Source = msgg(6).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(14).LastIndexOf(":")
                    Category = msgg(14).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                    Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmps As Int64 = msgg(10).LastIndexOf(":")
                    Process_Name = msgg(10).Substring(tmps + 1).Trim
                Catch ex As Exception
                End Try
                If Category.Length = 0 Then
                    Try
                        Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                        Message_Add = msgg(2).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                        Source = msgg(4).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(14).LastIndexOf(":")
                        Category = msgg(14).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                        Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmps As Int64 = msgg(10).LastIndexOf(":")
                        Process_Name = msgg(10).Substring(tmps + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Event_ID = 644 Then
                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                    Message_Add = msgg(2).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                    Source = msgg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(28).LastIndexOf(":")
                    Category = msgg(28).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                    Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try
                If Category.Length = 0 Then
                    Try
                        Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                        Message_Add = msgg(2).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                        Source = msgg(4).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpa As Int64 = msgg(14).LastIndexOf(":")
                        Category = msgg(14).Substring(tmpa + 1).Trim
                    Catch ex As Exception
                    End Try
                    Try
                        Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                        Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                    Catch ex As Exception
                    End Try
                End If
            End If
            If Trim(Event_ID) = 4647 Then
                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                    Message_Add = msgg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(5).LastIndexOf(":")
                    Source = msgg(5).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try

            End If
            If Trim(Event_ID) = 538 Then

                Dim msgg() As String = AES_Decrypt(Message, pippa).Split(vbCrLf)
                Try
                    Dim tmpa As Int64 = msgg(2).LastIndexOf(":")
                    Message_Add = msgg(2).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpa As Int64 = msgg(4).LastIndexOf(":")
                    Source = msgg(4).Substring(tmpa + 1).Trim
                Catch ex As Exception
                End Try
                Try
                    Dim tmpc As Int64 = msgg(8).LastIndexOf(":")
                    Evt_Type = msgg(8).Substring(tmpc + 1).Trim
                Catch ex As Exception
                End Try

            End If
            ' Runs for every non-empty ID, whether or not a block set Process_Name. It keeps only
            ' the text after the last "\", so "C:\Dir\app.exe" becomes "app.exe", and a value
            ' ending in "\" becomes an empty string.
            If Process_Name.Contains(BACK_SLASH) Then
                Dim val() As String = Process_Name.Split("\")
                Process_Name = val(val.Length - 1)
            End If

            ' Message is passed exactly as received, not the decrypted text. Data is passed twice:
            ' once as given and once through ManagementDate.EpochToDateTime, whose exceptions are
            ' not caught here. The final argument is a fixed 0.
            Evento = New ITAssetTool.DataType.Evento(Computername, Event_ID, Evt_Type, eData, Message_Add, Source, Process_Name, Category, Message, Data, ManagementDate.EpochToDateTime(Data), 0)

        Else
            ' Reached only when the ID part of Type_tmp is empty; no decryption or field reading
            ' has happened.
            Evento = Nothing
        End If

        ' Returns either the filled Evento or Nothing; failed field reads never make this Nothing,
        ' they only leave defaults in the object.
        Return Evento

    End Function
End Class
