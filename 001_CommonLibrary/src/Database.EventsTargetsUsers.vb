Imports CommonLibrary.ITAssetTool.DataType
Imports ta

Partial Public Class Database

    Public Function GetEventoUnencrypted(Optional ByVal where As Object = Nothing, Optional ByVal GroupBY As Object = Nothing,
                              Optional ByVal LIMIT As Object = 0, Optional ByVal Start As Object = 0, Optional ByVal finish As Object = 100) As Evento()


        Dim ArrayAppo As New ArrayList
        Dim AppoEvento As Evento
        Dim select_ As String = tf.A
        Dim LIMIT_ As String = tf.A
        Dim inner As String = tf.ld

        If LIMIT > 0 Then
            If Is_MSSQL Then
                select_ = tf.jA & LIMIT & tf.GU
            End If

            If Is_MSSQL = False Then
                LIMIT_ = tf.Io & LIMIT & tf.GU
            End If
        End If

        If where Is Nothing Or where = tf.A Then
            where = tf.lE
        End If


        If where <> Nothing Then
            If Not where.ToString.ToLower.Contains(tf.le) Then
                If (CallByName(where, tf.Ej, CallType.Get).length > 0) And where <> tf.Lv Then
                    inner &= tf.DE & ManagementDate.tp(where, Nothing, True)
                End If
                If (CallByName(where, tf.Ej, CallType.Get).length > 0) And where = tf.Lv Then
                    inner &= ManagementDate.tp(where, Nothing, True)
                End If
            Else
                If (CallByName(where, tf.Ej, CallType.Get).length > 0) And where <> tf.Lv Then
                    inner = inner & tf.DE & where
                End If
                If (CallByName(where, tf.Ej, CallType.Get).length > 0) And where = tf.Lv Then
                    inner = inner & where
                End If
            End If
        End If

        If GroupBY IsNot Nothing Then
            If GroupBY.length > 0 Then
                inner = inner & tf.LP & GroupBY
            End If
        End If

        If LIMIT > 0 Then
            If Is_MSSQL = False Then
                LIMIT_ = tf.Io & LIMIT & tf.GU

                If GroupBY <> Nothing Then

                    inner = inner & tf.LW & LIMIT_
                Else
                    inner = inner & tf.Lw & LIMIT_
                End If

            Else
                If Start <> 0 And finish <> 100 Then
                    inner = inner & tf.LX & Start & tf.Lx
                End If
            End If

        End If


        Dim Query_t As String = tf.A
        If inner = tf.ja & select_ & tf.LY Then
            Query_t = tf.ja & select_ & tf.Ly
        Else
            Query_t = tf.LZ & select_ & tf.Lz & inner & tf.lF
        End If


        Dim dr As Object = QueryReaderStart(Query_t, Nothing)

        Try

            While dr.read
                Dim ID_out As Integer = dr(tf.ix)
                Dim CODE As String = tf.A
                Dim PROVIDER_OUT As String = tf.A
                Dim PRODUCT_OUT As String = tf.A
                Dim EVENT_OUT As String = tf.A
                Dim EVENT_KEY_OUT As String = tf.A
                Dim USER_OUT As String = tf.A
                Dim COMPUTER_OUT As String = tf.A
                Dim TYPECOMPUTER_OUT As String = tf.A
                Dim TIMESTAMP_OUT As String = tf.A
                Dim TYPE_EVENT As String = tf.A
                Dim DateR As Date

                Try
                    PROVIDER_OUT = dr(tf.lb)
                    TYPECOMPUTER_OUT = dr(tf.iP)
                    CODE = dr(tf.dZ)
                    EVENT_OUT = dr(tf.em)
                    TYPE_EVENT = Int(dr(tf.EE))

                    TIMESTAMP_OUT = dr(tf.R)
                    COMPUTER_OUT = dr(tf.lC)
                    USER_OUT = dr(tf.CT)
                    PRODUCT_OUT = dr(tf.dz)
                    EVENT_KEY_OUT = dr(tf.ap)
                    DateR = dr(tf.lc)
                    AppoEvento = New Evento(CODE.ToString.ToUpper, PROVIDER_OUT, EVENT_OUT, EVENT_KEY_OUT, PRODUCT_OUT,
                            USER_OUT, COMPUTER_OUT, TYPECOMPUTER_OUT, TIMESTAMP_OUT, TYPE_EVENT, DateR, ID_out)
                    ArrayAppo.Add(AppoEvento)

                Catch ex As Exception
                    Console.WriteLine(tf.A)
                End Try
            End While

        Catch ex As Exception
            MsgBox(tf.lD)
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try

        Return CType(ArrayAppo.ToArray(GetType(Evento)), Evento())
    End Function


    Public Function GetTarget(ByVal id_sam As Object, ByVal type As Object) As List(Of String)
        Dim QUERy As String = tf.lf & id_sam & tf.lG & type & tf.[as]

        Dim appo As String
        Dim list_temp As New List(Of String)
        Dim dr As Object = QueryReaderStart(QUERy, Nothing)
        Try
            While dr.read()
                appo = dr(tf.lg)

                list_temp.Add(appo)
            End While

        Catch ex As Exception
            MsgBox(tf.lH)
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        Return list_temp
    End Function


    Public Function GetTargetStrict(ByVal id_sam As Object, ByVal id_software As Object, ByVal type As Object) As List(Of String)
        Dim QUERy As String = tf.lf & id_sam & tf.lG & type & tf.lh & id_software & tf.[as]

        Dim appo As String
        Dim list_temp As New List(Of String)
        Dim dr As Object = QueryReaderStart(QUERy, Nothing)
        Try
            While dr.read()
                appo = dr(tf.lg)
                list_temp.Add(appo)
            End While

        Catch ex As Exception
            MsgBox(tf.lH)
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        Return list_temp
    End Function

    Public Function GetUser(Optional ByVal where As Object = Nothing, _
    Optional ByVal GroupBY As Object = Nothing, Optional ByVal ORDER As Object = Nothing, Optional ByVal NOTLAST As Object = Nothing) As ZALVAVIAUser()


        Dim querySTR As String = tf.A
        If Is_MSSQL Then
            querySTR = tf.lI
        End If
        If NOTLAST = True Then
            querySTR = tf.li
        End If
        If Not Is_MSSQL Then
            querySTR = tf.lJ
        End If
        If where <> Nothing Then
            If CallByName(where, tf.Ej, CallType.Get).length > 0 And Not Is_MSSQL Then
                querySTR = querySTR & tf.DE & ManagementDate.tp(where, tf.lj, False)
            End If

            If CallByName(where, tf.Ej, CallType.Get).length > 0 And Is_MSSQL Then
                where = where.ToString.ToLower
                where = where.ToString.Replace(tf.Ct, tf.lK)
                where = where.ToString.Replace(tf.lB, tf.lk)
                where = where.ToString.Replace(tf.lL, tf.ll)
                Dim arraywhere As String() = Split(where, tf.lM, , CompareMethod.Text)
                where = tf.A
                For Each singlewhere As String In arraywhere
                    If where.ToString.Length > 0 Then
                        where += tf.lM
                    End If
                    singlewhere = singlewhere.ToString.Replace(tf.lm, tf.lN)
                    where += singlewhere
                Next

                If Is_MSSQL Then
                    where = where & tf.ln
                End If
                If Not Is_MSSQL Then
                    where = where & tf.lO
                End If
                querySTR = querySTR & tf.DE & ManagementDate.tp(where, tf.lo, False)
            End If
        Else
            If Is_MSSQL = True Then
                querySTR = querySTR & tf.lP
            End If
            If Is_MSSQL = False Then
                querySTR = querySTR & tf.lp
            End If
        End If
        If GroupBY <> Nothing Then
            If CallByName(GroupBY, tf.Ej, CallType.Get).length > 0 And Not Is_MSSQL Then
                querySTR = querySTR & tf.LP & GroupBY
            End If
        End If
        If Not querySTR.ToString.ToLower.Contains(tf.lQ) And ORDER Is Nothing Then
            querySTR = querySTR & tf.lq
        End If

        If Not querySTR.ToString.ToLower.Contains(tf.hX) Then
            If querySTR.ToString.Contains(tf.lR) And ORDER = tf.lr Then
                ORDER = tf.lS
            End If
            querySTR = querySTR & tf.hx & ORDER
        End If

        Dim array As New ArrayList
        Dim dr As Object = QueryReaderStart(querySTR, Nothing)
        Try
            While dr.read
                Dim appo As ZALVAVIAUser = New ZALVAVIAUser(dr(tf.dZ), dr(tf.dz), dr(tf.CT), dr(tf.ls), dr(tf.eN), dr(tf.cf).ToString, dr(tf.FC).ToString, dr(tf.EE))
                array.Add(appo)
            End While

        Catch ex As Exception
            MsgBox(tf.lT)
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        Return CType(array.ToArray(GetType(ZALVAVIAUser)), ZALVAVIAUser())
    End Function

    Public Function GetUser_NO_VISTA(Optional ByVal where As Object = Nothing, _
    Optional ByVal GroupBY As Object = Nothing) As ZALVAVIAUser()

        Dim querySTR As String = tf.A
        querySTR = tf.lt

        If where <> Nothing Then
            If CallByName(where, tf.Ej, CallType.Get).length > 0 Then
                querySTR = querySTR & tf.DE & ManagementDate.tp(where, tf.lj, False)
            End If
        End If
        If GroupBY <> Nothing Then
            If CallByName(GroupBY, tf.Ej, CallType.Get).length > 0 And Not Is_MSSQL Then
                querySTR = querySTR & tf.LP & GroupBY
            End If
        End If
        querySTR = querySTR & tf.lq
        Dim appo As ZALVAVIAUser
        Dim array As New ArrayList
        Dim dr As Object = QueryReaderStart(querySTR, Nothing)
        Try
            While dr.read
                appo = New ZALVAVIAUser(dr(tf.dZ), dr(tf.dz), dr(tf.CT), dr(tf.ls), dr(tf.eN), dr(tf.FC), dr(tf.EE))
                array.Add(appo)
            End While

        Catch ex As Exception
            MsgBox(tf.lT)
        Finally
            If dr IsNot Nothing Then
                CType(dr, IDisposable).Dispose()
            End If
        End Try
        Return CType(array.ToArray(GetType(ZALVAVIAUser)), ZALVAVIAUser())
    End Function
End Class
