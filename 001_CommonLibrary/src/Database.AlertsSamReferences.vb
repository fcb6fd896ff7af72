' Stores and reads alerts, tab variables, users, SAM entries, licence references, notes and
' exclusions, using the Database partial class's Query, QueryReaderStart, AddParameters, Escape
' and Logger helpers. Insert methods put their values into a DbParameter list through
' AddParameters and pass it to Query with a constant statement. Update and delete methods instead
' build the statement text by placing Escape'd values between constant fragments. Write methods
' report success as whether Query returned something other than Nothing, and most write a debug
' log line afterwards whatever the outcome. The two read methods stream rows through
' QueryReaderStart into lists of SAM or Reference objects.
Imports CommonLibrary.ITAssetTool.DataType

Imports System.Data.Common

Partial Public Class Database

    ''' <summary>
    ''' Parameters are untyped, so any value the provider accepts is passed through unchanged.
    ''' Returns False only when Query yields Nothing.
    ''' </summary>
    Public Function AddAlert(ObjectTM, Name, Query, Email, Concatenation, Enabled, Recurrence, Reset, Recover) As Boolean
        Dim param As New List(Of DbParameter)
        ' Each dictionary key is a parameter name constant, and AddParameters appends one
        ' DbParameter per entry to param. The order here need not match the statement, since names
        ' tie values to placeholders.
        AddParameters(param, New Dictionary(Of String, Object) From {
                      {ta.tf.jV, ObjectTM},
                      {ta.tf.Gi, Name},
                      {ta.tf.jv, Query},
                      {ta.tf.jW, Email},
                      {ta.tf.jw, Concatenation},
                      {ta.tf.Gl, Enabled},
                      {ta.tf.jX, Recurrence},
                      {ta.tf.jx, Reset},
                      {ta.tf.jY, Recover}})

        Dim res = Me.Query(ta.tf.jy, param.ToArray())
        ' The log line is written before the result is checked, so a failed insert is still logged
        ' as an add.
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.jZ & ObjectTM & ta.tf.cz & Escape(Name), 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Matches the row by old_query together with ObjectTM and Name, which are placed after the new
    ''' values, so the stored query text can itself be changed.
    ''' </summary>
    Public Function UpdateAlert(ObjectTM, Name, Query, Concatenation, Enabled, Recurrence, Reset, Recover, old_query) As Boolean

        Dim res = Me.Query(ta.tf.jz + Escape(Query) + ta.tf.KA & Escape(Concatenation) & ta.tf.Ka & Escape(Enabled) & ta.tf.KB & Escape(Recurrence) & ta.tf.Kb & Escape(Reset) & ta.tf.KC & Escape(Recover) & ta.tf.Kc & Escape(old_query) & ta.tf.KD & Escape(ObjectTM) & ta.tf.hS & Escape(Name) & ta.tf.[as])
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Kd & ObjectTM & ta.tf.cz & Escape(Name), 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function
    Public Function AddTabVar(Code, Field, Value) As Boolean
        Dim param As New List(Of DbParameter)
        AddParameters(param, New Dictionary(Of String, Object) From {
                               {ta.tf.KE, Code},
                               {ta.tf.Ke, Field},
                               {ta.tf.KF, Value}
            })

        Dim res = Query(ta.tf.Kf, param.ToArray())
        ' Rows whose Code equals the constant ta.tf.KG are added without a debug log line.
        ' RemoveTabVar and PurgeTabVarAlert apply the same rule.
        If Code <> ta.tf.KG Then
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Kg & Code & ta.tf.cz & Escape(Field), 0)

        End If


        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' When Field equals the constant ta.tf.A, no query runs; only a timestamped console line is
    ''' written, and the function falls through without a Return, so it yields False.
    ''' </summary>
    Public Function RemoveTabVar(Optional Code As String = "", Optional Field As String = "", Optional Value As String = "") As Boolean
        Dim res
        Dim extr As String = ta.tf.A

        ' A non-empty Value narrows the delete with an extra escaped clause held in extr.
        ' Otherwise extr stays at ta.tf.A.
        If Value.ToString.Length > 0 Then
            extr = ta.tf.KH + Escape(Value) + ta.tf.[as]
        End If
        If Field = ta.tf.A Then
            Console.WriteLine(Now & ta.tf.Kh)
        Else
            ' With Code equal to ta.tf.A, two statements run against Field. The first uses extr,
            ' and the second always embeds Value. Only the second statement's result reaches res
            ' and decides the return value.
            If Code = ta.tf.A Then
                res = Query(ta.tf.KI + Escape(Field) + ta.tf.[as] + extr)
                res = Query(ta.tf.Ki + Escape(Field) + ta.tf.KJ + Escape(Value) + ta.tf.Kj)

            Else
                ' With a Code given, a single statement uses both Code and Field plus the optional
                ' Value clause.
                res = Query(ta.tf.KK + Escape(Code) + ta.tf.Kk + Escape(Field) + ta.tf.[as] + extr)
            End If
            If Code <> ta.tf.KG Then
                Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.KL + Code + ta.tf.cz + Field + ta.tf.cz + Value, 0)

            End If
            If res Is Nothing Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Code and Field do not enter the statement; they only decide whether to log and what the log
    ''' line says. The purge is driven by Value alone.
    ''' </summary>
    Public Function PurgeTabVarAlert(Optional Code As String = "", Optional Field As String = "", Optional Value As String = "") As Boolean
        Dim res

        res = Query(ta.tf.Kl + Escape(Value) + ta.tf.KM)
        If Code <> ta.tf.KG Then
            Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.KL + Code + ta.tf.cz + Field + ta.tf.cz + Value, 0)

        End If
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' No log line is written for this delete, unlike the other tab-variable methods.
    ''' </summary>
    Public Function ClearTabVar(Code As String) As Boolean

        Dim res = Query(ta.tf.Km + Escape(Code) + ta.tf.[as])

        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function

    Public Function RemoveAlert(Name) As Boolean

        Dim res = Query(ta.tf.KN & Escape(Name) & ta.tf.[as])
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Kn & Name, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' DatePC is passed as given, with no epoch conversion. AddNote, by contrast, converts its own
    ''' timestamp.
    ''' </summary>
    Public Function AddUser(Id_Computer As Object, UserName As Object, Domain As Object, LocalGroup As Object, IP As Object, DatePC As Object, Optional pwdlastset As Object = "", Optional Enabled As Object = "") As Boolean
        Dim param As New List(Of DbParameter)
        ' UserName is lower-cased before storage, so names differing only in case map to the same
        ' value. The log line below uses the original casing.
        AddParameters(param, New Dictionary(Of String, Object) From {
                      {ta.tf.GI, Id_Computer},
                      {ta.tf.fi, UserName.ToString.ToLower},
                      {ta.tf.KO, Domain},
                      {ta.tf.Ko, LocalGroup},
                      {ta.tf.KP, IP},
                      {ta.tf.Kp, pwdlastset},
                      {ta.tf.Gl, Enabled},
                      {ta.tf.fe, DatePC}
                      })


        Dim res = Query(ta.tf.KQ, param.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Kq & Id_Computer & ta.tf.cz & Escape(UserName), 0)

        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The where and order texts are appended only when the connection is MSSQL. On other engines
    ''' they are ignored and every row is returned unsorted.
    ''' </summary>
    Public Function GetSAM(Optional where As String = "", Optional order As String = "") As List(Of SAM)
        Dim lista As New List(Of SAM)
        Dim Query = ta.tf.A
        Query = ta.tf.KR
        ' Comparing a String with Nothing in VB treats Nothing as an empty string. A null or empty
        ' where therefore skips the clause, and a blank one fails the Trim test. Both texts pass
        ' through ManagementDate.tp before being appended.
        If where <> Nothing AndAlso (where.Trim.Length > 0 And Is_MSSQL) Then
            Query += ta.tf.DE + ManagementDate.tp(where, ta.tf.Hm, False)
        End If
        If order <> Nothing AndAlso (order.Trim.Length > 0 And Is_MSSQL) Then
            Query += ta.tf.GU + ManagementDate.tp(order, ta.tf.Hm, False)
        End If
        Dim reader = QueryReaderStart(Query, Nothing)
        Try
            While reader.Read()

                ' Two columns are converted with ToString, which turns DBNull into an empty
                ' string. The other eight columns are handed to the SAM constructor as raw reader
                ' values.
                Dim item As New SAM(reader(ta.tf.ix), reader(ta.tf.Kr), reader(ta.tf.KS), reader(ta.tf.hU), reader(ta.tf.aP), reader(ta.tf.ap), reader(ta.tf.em), reader(ta.tf.Ks), reader(ta.tf.KT).ToString, reader(ta.tf.Kt).ToString)
                lista.Add(item)
            End While
        Catch ex As Exception

            MsgBox(ta.tf.KU, MsgBoxStyle.OkOnly)
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.Ku + Query + ta.tf.cz + ex.Message, 0)
        Finally
            ' The reader is disposed in Finally so the connection's reader is released on both the
            ' normal and the error path.
            If reader IsNot Nothing Then
                DirectCast(reader, IDisposable).Dispose()
            End If
        End Try
        Return lista

    End Function
    Public Function GetReference(Optional where As String = "") As List(Of Reference)
        Dim lista As New List(Of Reference)
        Dim Query = ta.tf.A
        Dim licence As Boolean
        Query = ta.tf.KV
        ' Applies the same MSSQL-only where handling as GetSAM, with a different constant passed
        ' to ManagementDate.tp.
        If where <> Nothing AndAlso (where.Trim.Length > 0 And Is_MSSQL) Then
            Query += ta.tf.DE + ManagementDate.tp(where, ta.tf.Kv, False)
        End If
        Dim reader = QueryReaderStart(Query, Nothing)
        Try
            While reader.Read()
                ' The licence flag is derived from a trimmed column. DBNull gives False, two
                ' constant values give True, and two others give False.
                If IsDBNull(reader(ta.tf.KW)) Then
                    licence = False
                Else
                    If Trim(reader(ta.tf.KW)) = ta.tf.Ce Or Trim(reader(ta.tf.KW)) = ta.tf.Kw Then
                        licence = True
                    End If
                    If Trim(reader(ta.tf.KW)) = ta.tf.cC Or Trim(reader(ta.tf.KW)) = ta.tf.DL Then
                        licence = False
                    End If
                End If


                ' Two columns are converted with ToString. The licence flag is passed as the final
                ' constructor argument.
                Dim item As New Reference(reader(ta.tf.KX), reader(ta.tf.Kx), reader(ta.tf.KY), reader(ta.tf.Ky), reader(ta.tf.KZ), reader(ta.tf.Cg), reader(ta.tf.Kz), reader(ta.tf.kA), reader(ta.tf.ka).ToString, reader(ta.tf.kB).ToString, licence)
                lista.Add(item)
            End While
        Catch ex As Exception

            MsgBox(ta.tf.kb, MsgBoxStyle.OkOnly)
            Logger.Log(Logger.ErrorLevel.LOG_ERR, ta.tf.kC + Query + ta.tf.cz + ex.Message, 0)
        Finally
            If reader IsNot Nothing Then
                DirectCast(reader, IDisposable).Dispose()
            End If
        End Try
        Return lista
    End Function
    Public Function AddSAM(Filter As String, Status As String, Name As String, Os As String, Description As String, Type As String, Multiplier As String, Core As String, Mode As String) As Boolean

        Dim param As New List(Of DbParameter)
        AddParameters(param, New Dictionary(Of String, Object) From {
                           {ta.tf.kc, Filter},
                           {ta.tf.hC, Status},
                           {ta.tf.Gi, Name},
                           {ta.tf.kD, Os},
                           {ta.tf.hB, Description},
                           {ta.tf.Gq, Type},
                           {ta.tf.kd, Multiplier},
                           {ta.tf.kE, Core},
                           {ta.tf.ke, Mode}})


        ' Logs through String.Format, with Date.Now and the message text filling the placeholders
        ' of the format constant ta.tf.kf.
        Dim res = Query(ta.tf.kF, param.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(ta.tf.kf, Date.Now, ta.tf.kG + Name + ta.tf.cz + Type + ta.tf.cz + Description), 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function
    ''' <summary>
    ''' The purchase and expiry dates are stored as epoch values through
    ''' ManagementDate.DateTimeToEpoch.
    ''' </summary>
    Public Function AddReference(id_SAM As Integer, Qty As Integer, Purchase As Date, Expry As Date, ContractNumber As String, Vendor As String, purchasecost As String, mantenancecost As String, Note As String, InvoiceReference As String, NotCount As Boolean) As Boolean

        Dim param As New List(Of DbParameter)
        ' An empty cost string becomes 0 so that CInt below does not fail on it. Any other
        ' non-numeric text still makes CInt throw.
        If mantenancecost = ta.tf.A Then
            mantenancecost = 0
        End If
        If purchasecost = ta.tf.A Then
            purchasecost = 0
        End If
        AddParameters(param, New Dictionary(Of String, Object) From {
                           {ta.tf.kg, id_SAM},
                           {ta.tf.kH, Qty},
                           {ta.tf.kh, ManagementDate.DateTimeToEpoch(Purchase)},
                           {ta.tf.kI, ManagementDate.DateTimeToEpoch(Expry)},
                           {ta.tf.ki, ContractNumber},
                           {ta.tf.GQ, Vendor},
                           {ta.tf.kJ, CInt(purchasecost)},
                           {ta.tf.kj, CInt(mantenancecost)},
                           {ta.tf.kK, Note},
                           {ta.tf.kk, InvoiceReference},
                           {ta.tf.kL, NotCount}})


        Dim res = Query(ta.tf.kl, param.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, String.Format(ta.tf.kf, Date.Now, ta.tf.kM & id_SAM & ta.tf.cz & Qty), 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function
    Public Function UpdateReference(id_SAM As Integer, Qty As Integer, Purchase As Date, Expry As Date, ContractNumber As String, Vendor As String, purchasecost As String, mantenancecost As String, Note As String, LicenceSam As String, OldContractNumber As String, NotCount As String) As Boolean
        ' Qty and id_SAM are integers and are spliced without Escape. All string fields are
        ' escaped, and the two dates are stored as epoch numbers. The row is matched on id_SAM and
        ' OldContractNumber, so the contract number itself can change.
        Dim res = Query(ta.tf.km & Qty & ta.tf.kN & ManagementDate.DateTimeToEpoch(Purchase) & ta.tf.kn & ManagementDate.DateTimeToEpoch(Expry) & ta.tf.kO & Escape(ContractNumber) & ta.tf.ko & Escape(Vendor) & ta.tf.kP & Escape(purchasecost) & ta.tf.kp & Escape(mantenancecost) & ta.tf.kQ & Escape(Note) & ta.tf.kq & Escape(LicenceSam) & ta.tf.kR & Escape(NotCount) & ta.tf.kr & id_SAM & ta.tf.kS & Escape(OldContractNumber) & ta.tf.[as])
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.ks & id_SAM & ta.tf.cz & ContractNumber, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function
    Public Function DeleteReference(id_SAM As Integer, ContractNumber As String) As Boolean
        Dim res
        ' A Nothing ContractNumber removes every reference of that id_SAM. Otherwise only the
        ' matching contract is removed.
        If ContractNumber IsNot Nothing Then
            res = Query(ta.tf.kT & id_SAM & ta.tf.kS & Escape(ContractNumber) & ta.tf.[as])
        Else
            res = Query(ta.tf.kT & id_SAM & ta.tf.[as])
        End If
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.kt & id_SAM & ta.tf.cz & ContractNumber, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If


    End Function


    ''' <summary>
    ''' No return type is declared, so the Boolean result comes back boxed as Object. The where text
    ''' is appended to the constant exactly as the caller passes it.
    ''' </summary>
    Public Function DeleteDisplay(where As String)
        Dim res = Query(ta.tf.kU + where)
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.ku + where, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The statement ends with the escaped ID, which is concatenated last after all the new values.
    ''' </summary>
    Public Function UpdateSAM(Filter As String, Status As String, Name As String, Description As String, Type As String, Multiplier As String, Core As String, mode As String, ID As String) As Boolean

        Dim res = Query(ta.tf.kV + Escape(Filter) + ta.tf.kv + Escape(Status) + ta.tf.kW + Escape(Name) + ta.tf.kw + Escape(Description) + ta.tf.kX + Escape(Type) + ta.tf.kx + Escape(Multiplier) + ta.tf.kY + Escape(Core) + ta.tf.ky + Escape(mode) + ta.tf.kZ + Escape(ID))
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.kz + Name & ta.tf.cz & Type & ta.tf.cz & Description, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function
    ''' <summary>
    ''' The date column is filled with the current time as an epoch value, so callers cannot supply
    ''' their own timestamp.
    ''' </summary>
    Public Function AddNote(ID_Computer As String, DBTable As String, type As String, Message As String) As Boolean
        Dim param As New List(Of DbParameter)
        AddParameters(param, New Dictionary(Of String, Object) From {
                           {ta.tf.GI, ID_Computer},
                           {ta.tf.LA, DBTable},
                           {ta.tf.Gq, type},
                           {ta.tf.La, Message},
                           {ta.tf.fe, ManagementDate.DateTimeToEpoch(Date.Now)}
                           })

        Dim res = Query(ta.tf.LB, param.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Lb + ID_Computer & ta.tf.cz & DBTable & ta.tf.cz & type, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function
    Public Function AddExclusion(Filter As String, Status As String, Enviroment As String, Custom As String) As Boolean
        Dim param As New List(Of DbParameter)
        AddParameters(param, New Dictionary(Of String, Object) From {
                         {ta.tf.kc, Filter},
                         {ta.tf.hC, Status},
                         {ta.tf.LC, Enviroment},
                         {ta.tf.Lc, Custom}})

        ' Logs Filter, Status and Enviroment after the insert; Custom is stored but not logged.
        Dim res = Query(ta.tf.LD, param.ToArray())
        Logger.Log(Logger.ErrorLevel.LOG_DEBUG, ta.tf.Ld + Filter & ta.tf.cz & Status & ta.tf.cz & Enviroment, 0)
        If res Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function


End Class
