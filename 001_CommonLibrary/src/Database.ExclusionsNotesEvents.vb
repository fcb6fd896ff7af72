Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Management.Instrumentation
Imports CommonLibrary.ITAssetTool.DataType
Imports SQLite
Imports ta

Partial Public Class Database
#Region "Exclusion"

    Public Function DeleteExclusion(Filter) As Boolean
        Dim result = Nothing
        Dim Params = New List(Of Data.Common.DbParameter)
        Dim OldDate As Integer
        Dim DBTable = tf.LE()
        OldDate = AlreadyExist(TableList.Exclusion, DBTable, New Dictionary(Of String, Object) From {
            {tf.kc(), Filter}
        }, Nothing)

        AddParameters(Params, New Dictionary(Of String, Object) From {
            {tf.Le(), OldDate}
        })
        Dim sql As String = tf.LF() & OldDate & tf.[as]()
        If OldDate > 0 Then
            result = Query(sql)
        Else
            MsgBox(tf.Lf())
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, tf.LG(), 0)
        Return If(result Is Nothing, False, True)
    End Function

    Public Function UpdateExclusion(Filter As String, enable As String, Old_filter As String) As Boolean
        Dim result = Nothing
        Dim Params = New List(Of Data.Common.DbParameter)
        Dim OldDate As Integer
        Dim DBTable = tf.LE()
        OldDate = AlreadyExist(TableList.Exclusion, DBTable, New Dictionary(Of String, Object) From {
            {tf.kc(), Old_filter}
        }, Nothing)
        If OldDate <> 0 Then result = Query(tf.Lg() & Escape(Filter) & tf.LH() & Escape(If(enable, "")) & tf.Lh() & OldDate)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, tf.LI() & Filter, 0)
        Return If(result Is Nothing, False, True)
    End Function

    Public Function DeleteNote(DBTable, [date]) As Boolean
        Dim result = Nothing
        Dim Params = New List(Of Data.Common.DbParameter)

        AddParameters(Params, New Dictionary(Of String, Object) From {
            {tf.LA(), DBTable},
            {tf.Jy(), [date]}
        })
        Dim DA As Integer = 0
        DA = AlreadyExist(TableList.Note, tf.Li(), New Dictionary(Of String, Object) From {
                {tf.LA(), DBTable},
                {tf.LJ(), ManagementDate.DateTimeToEpoch([date])}
            }, Nothing)
        Dim sql As String = tf.Lj() & Escape(If(DBTable, "").ToString()) & tf.LK() & ManagementDate.DateTimeToEpoch([date]) & tf.[as]()
        If DA > 0 Then
            result = Query(sql)
        Else
            MsgBox(tf.Lk())
        End If
        Logger.Log(Logger.ErrorLevel.LOG_INFO, tf.LL(), 0)
        Return If(result Is Nothing, False, True)
    End Function


    Public Function GetExclusion(Optional where = Nothing) As List(Of Exclusion)
        Dim sql As String
        sql = tf.Ll()
        If where <> Nothing AndAlso CallByName(CallByName(where, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 Then sql &= tf.DE() & where

        sql &= tf.LM()

        Dim list As List(Of Exclusion)
        list = New List(Of Exclusion)
        Dim Exc As Exclusion

        Using reader = QueryReaderStart(sql, Nothing)
            Try


                While CallByName(reader, tf.De(), CallType.Get)

                    Exc = New Exclusion(reader(tf.Ee()), reader(tf.Kr()), reader(tf.KS()), reader(tf.Lm()), reader(tf.LN()))
                    list.Add(Exc)

                End While
            Catch ex As Exception
                MsgBox(tf.Ln())
            End Try

        End Using

        Return list
    End Function
#End Region
#Region "NOTE"

    Public Function GetNote(Optional ByVal where = Nothing, Optional GroupBY = Nothing) As Note()
        Dim sql As String
        sql = tf.LO()
        If where <> Nothing AndAlso CallByName(CallByName(where, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 Then sql &= tf.DE() & ManagementDate.DateTimetoDataBaseDateTime(where, tf.Lo(), False)

        If GroupBY <> Nothing AndAlso CallByName(CallByName(GroupBY, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 Then sql &= tf.LP() & GroupBY


        sql &= tf.Lp()



        Dim list As ArrayList = New ArrayList()
        Dim Note As Note

        Using reader = QueryReaderStart(sql, Nothing)
            Try
                While CallByName(reader, tf.De(), CallType.Get)

                    Note = New Note(reader(tf.ef()), reader(tf.LQ()), reader(tf.em()), reader(tf.R()), reader(tf.Lq()).ToString(), reader(tf.LR()).ToString(), reader(tf.EE()))
                    list.Add(Note)

                End While
            Catch ex As Exception
                MsgBox(tf.Lr())
            End Try

        End Using

        Return list.ToArray(GetType(Note))
    End Function

#End Region
#Region "Evento"
    Public Function AddEvento(pcName As String, evento As Evento) As Boolean
        Dim Result As Object
        Dim Params = New List(Of Data.Common.DbParameter)
        AddParameters(Params, New Dictionary(Of String, Object) From {
                    {tf.fD(), pcName.ToString()},
                    {tf.LS(), evento.IdEvent},
                    {tf.Gq(), evento.Type},
                    {tf.hB(), evento.Description},
                    {tf.fd(), evento.UserName},
                    {tf.KO(), evento.Domain},
                    {tf.Ls(), evento.AuthProcess},
                    {tf.LT(), evento.Source},
                    {tf.La(), evento.Message},
                    {tf.fe(), evento.Datepc},
                    {tf.Lt(),
                        DateTime.Parse(evento.DateT)
                    }
                })


        Dim sql As String = tf.LU()
        Result = Query(sql, Params.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(tf.kf(), DateTime.Now(), tf.Lu() & pcName & tf.cz() & Escape(evento.Description)), 0)
        Return If(Result Is Nothing, False, True)
    End Function

    Public Function GetEvento(Optional where = Nothing, Optional GroupBY = Nothing, Optional LIMIT = 0, Optional Start = 0, Optional finish = 100) As Evento()
        Dim sql As String
        Dim list As ArrayList = New ArrayList()
        Dim Evento As Evento
        Dim head As String = tf.A()
        Dim tail As String = tf.A()
        sql = tf.LV()
        If LIMIT > 0 Then
            If Is_MSSQL Then
                head = tf.jA() & LIMIT & tf.GU()
            End If
            If Not Is_MSSQL Then
                tail = tf.Io() & LIMIT & tf.GU()
            End If
        End If
        If where <> Nothing Then


            If CallByName(CallByName(where, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 And where <> tf.Lv() Then sql &= tf.DE() & where
            If CallByName(CallByName(where, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 And where = tf.Lv() Then sql &= where
        End If
        If GroupBY <> Nothing AndAlso CallByName(CallByName(GroupBY, tf.Ej(), CallType.Get), tf.EK(), CallType.Get) > 0 Then sql &= tf.LP() & GroupBY

        If LIMIT > 0 Then


            If Not Is_MSSQL Then
                tail = tf.Io() & LIMIT & tf.GU()
                If GroupBY <> Nothing Then
                    sql &= tf.LW() & tail
                Else
                    sql &= tf.Lw() & tail
                End If

            ElseIf Start <> 0 And finish <> 100 Then
                sql &= tf.LX() & Start & tf.Lx()
            End If
        End If

        Dim head2 As String = tf.A()
        If sql = tf.ja() & head & tf.LY() Then
            head2 = tf.ja() & head & tf.Ly()
        Else
            head2 = tf.LZ() & head & tf.Lz() & sql & tf.lA()
        End If

        Using reader = QueryReaderStart(head2, Nothing)
            Try
                While CallByName(reader, tf.De(), CallType.Get)
                    Dim ID As Integer = reader(tf.ix())
                    Dim CPU As String = tf.A()
                    Dim username As String = tf.A()
                    Dim datepc As String = tf.A()
                    Dim domain As String = tf.A()
                    Dim idevent As String = tf.A()
                    Dim type As String = tf.A()
                    Dim level As String = tf.A()
                    Dim description As String = tf.A()
                    Dim source As String = tf.A()
                    Dim DateT As String = tf.A()
                    Dim message As String = tf.A()
                    Try
                        If reader(tf.EE()).ToString.EndsWith(tf.la()) Then
                            CPU = AES.AES_Decrypt(reader(tf.lB()), pippa)
                            username = AES.AES_Decrypt(reader(tf.lb()), pippa)
                            datepc = AES.AES_Decrypt(reader(tf.em()), pippa)
                            domain = AES.AES_Decrypt(reader(tf.ap()), pippa)
                            idevent = AES.AES_Decrypt(reader(tf.dz()), pippa)
                            type = AES.AES_Decrypt(reader(tf.CT()), pippa)
                            level = AES.AES_Decrypt(reader(tf.lC()).ToString, pippa)
                            description = AES.AES_Decrypt(reader(tf.iP()), pippa)
                            source = AES.AES_Decrypt(reader(tf.EE()), pippa)
                            message = AES.AES_Decrypt(reader(tf.R()), pippa)
                            DateT = reader(tf.lc()).ToString()

                        Else
                            CPU = reader(tf.dZ())
                            datepc = reader(tf.em())

                            source = Int(reader(tf.EE()))
                            message = reader(tf.R())
                        End If
                        Evento = New Evento(CPU.ToString.ToUpper(), username, datepc, domain, idevent, type, level, description, message, source, DateT, ID)

                        list.Add(Evento)
                    Catch ex As Exception
                        Console.WriteLine(tf.A())
                        Logger.Log(Logger.ErrorLevel.LOG_INFO, ex.ToString(), 0)
                    End Try
                End While

            Catch ex As Exception
                MsgBox(tf.lD())
            End Try

        End Using

        Return list.ToArray(GetType(Evento))
    End Function
#End Region

End Class
