' Upgrades the application's database one schema step at a time: UpdateDB takes the stored version
' number, runs that number's statement list through Query, FastUpdate and QueryReaderStart, and
' raises the number by one when the list completes without an exception. It loops so that several
' steps can run in one call, stopping when the number matches the assembly version text or after
' sixteen passes. The Is_MSSQL path runs each step without asking, while the other path asks for a
' Yes/No confirmation before every step and returns 0 if the user declines. Step 1346 also stops a
' Windows service and rewrites stored values by decrypting them with AES_Decrypt_old and
' encrypting them again with AES_Encrypt.
Imports System.Management
Imports System.Data.OleDb
Imports System.Security.AccessControl
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.DirectoryServices
Imports System.Security.Principal
Imports System.Threading
Imports CommonLibrary.Statics
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Diagnostics.Eventing.Reader
Imports System.ServiceProcess
Imports System.Data.SQLite
Imports System.Runtime.CompilerServices
Partial Public Class Database

    ''' <summary>
    ''' Returns the version number reached, or 0 when the user refuses a step on the non-server
    ''' path. Version is untyped, so the increments and the Select Case and equality tests are
    ''' late-bound; a value that matches no case runs nothing, and the loop then ends only through
    ''' the version check or the pass limit. Each step's Try swallows its exception, so a failing
    ''' step leaves Version unchanged and the next pass runs the same case again.
    ''' </summary>
    Public Function UpdateDB(Version) As Object
        ' Counts loop passes; the check at the bottom returns once it exceeds 15, so at most 16
        ' passes run even if Version never reaches the assembly version.
        Dim LoopSec As Integer = 0
        Do 'Loop until latest version found

            ' Exactly one case runs per pass, and control then drops to the version check, so each
            ' pass advances by at most one step.
            Select Case Version
                Case 1339
                    ' Server path: no prompt is shown; the statements must all succeed in order
                    ' before Version is raised, and an exception in any of them skips the rest and
                    ' the increment.
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.MR)
                            Query(ta.tf.Mr)
                            Query(ta.tf.qS)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        ' Non-server path: the user confirms each step separately through a dialog
                        ' with the qs text and the qT caption; a No answer at any step shows qu
                        ' and abandons the whole upgrade with 0, so later steps are not attempted
                        ' in this call.
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.qt)
                                Query(ta.tf.qU)
                                ' The final statement, qS, is the same on both paths of this step.
                                Query(ta.tf.qS)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1340 runs eight statements on each path; only the last, qY, is common to
                ' both lists, and order within a list matters because a failure stops the list at
                ' that point.
                Case 1340
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.MX)
                            Query(ta.tf.qV)
                            Query(ta.tf.qv)
                            Query(ta.tf.qW)
                            Query(ta.tf.qw)
                            Query(ta.tf.qX)
                            Query(ta.tf.qx)
                            Query(ta.tf.qY)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.mW)
                                Query(ta.tf.qy)
                                Query(ta.tf.qZ)
                                Query(ta.tf.qz)
                                Query(ta.tf.RA)
                                Query(ta.tf.Ra)
                                Query(ta.tf.RB)
                                Query(ta.tf.qY)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1341 runs five statements on the server path and two on the other, both
                ' lists ending with Rd.
                Case 1341
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.Rb)
                            Query(ta.tf.RC)
                            Query(ta.tf.Rc)
                            Query(ta.tf.RD)
                            Query(ta.tf.Rd)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.RE)
                                Query(ta.tf.Rd)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1342 ends with RF on both paths; the server list runs four other statements
                ' first, the other path only NK.
                Case 1342
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.mP)
                            Query(ta.tf.mp)
                            Query(ta.tf.Re)
                            Query(ta.tf.os)
                            Query(ta.tf.RF)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.NK)
                                Query(ta.tf.RF)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1343 runs the single statement Rf on either path.
                Case 1343
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.Rf)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.Rf)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1344 ends with RH on both paths.
                Case 1344
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.RG)
                            Query(ta.tf.mr)
                            Query(ta.tf.Rg)
                            Query(ta.tf.RH)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.Rh)
                                Query(ta.tf.RH)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1345 ends with Ri on both paths; only the first statement differs.
                Case 1345
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.RI)
                            Query(ta.tf.Ri)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.RJ)
                                Query(ta.tf.Ri)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1346 rewrites stored values. The service named by Rj is stopped first,
                ' before the path is chosen; a failure to stop, including a service that is absent
                ' or already stopped, is ignored.
                Case 1346
                    Dim sc As ServiceController = New ServiceController(ta.tf.Rj)
                    Try
                        sc.Stop()
                    Catch ex As Exception
                    End Try
                    ' ServiceController.Stop only requests the stop and returns, so after the
                    ' handle is released a fixed 5000 ms sleep gives the service time to stop
                    ' before any table is changed.
                    sc.Dispose()
                    Thread.Sleep(5000)
                    If Is_MSSQL Then
                        Try
                            ' t holds the text of the statement about to run and is reassigned
                            ' before each query.
                            Dim t As String = ta.tf.A
                            Try
                                ' Inside the server branch Is_MSSQL is already true, so the Rk and
                                ' RL pair is the one that runs; failures of these two are ignored,
                                ' and the 1000 ms pause follows them.
                                If Not Is_MSSQL Then
                                    Query(ta.tf.RK)
                                    Query(ta.tf.Jk)
                                Else
                                    Query(ta.tf.Rk)
                                    Query(ta.tf.RL)
                                End If
                                Thread.Sleep(1000)
                            Catch ex As Exception
                            End Try
                            Try
                                ' Rl is the statement whose rows feed the first copy pass.
                                t = ta.tf.Rl
                                Dim username As String = ta.tf.A
                                Dim displayname As String = ta.tf.A
                                Dim email As String = ta.tf.A
                                Dim telephone As String = ta.tf.A
                                Dim password As String = ta.tf.A
                                Dim _project As String = ta.tf.A
                                Dim _client As String = ta.tf.A
                                Dim rackspace As String = ta.tf.A
                                Dim slot As String = ta.tf.A
                                Dim lastupdated As String = ta.tf.A
                                Dim address As String = ta.tf.A
                                Dim fastupdatecommand_insert As String = ta.tf.A
                                ' count tracks rows appended to fastupdatecommand_insert since the
                                ' last flush and is zeroed after each flush, so batches are sized
                                ' independently in each pass.
                                Dim count As Integer = 0
                                ' Each row from ta.tf.Rl is decrypted column by column with
                                ' AES_Decrypt_old and then re-encrypted with AES_Encrypt, using
                                ' garrenor in both calls.
                                Using reader = QueryReaderStart(t, Nothing)
                                    ' The inner Try only rethrows, as does the outer one, so an
                                    ' exception from reading or decrypting ends this step at the
                                    ' step's outermost Catch, which swallows it and leaves Version
                                    ' unchanged.
                                    Try
                                        Do While reader.Read = True
                                            username = AES.AES_Decrypt_old(reader(ta.tf.lb), garrenor)
                                            displayname = AES.AES_Decrypt_old(reader(ta.tf.RM), garrenor)
                                            email = AES.AES_Decrypt_old(reader(ta.tf.em), garrenor)
                                            telephone = AES.AES_Decrypt_old(reader(ta.tf.ap), garrenor)
                                            password = AES.AES_Decrypt_old(reader(ta.tf.fE), garrenor)
                                            _project = AES.AES_Decrypt_old(reader(ta.tf.lC), garrenor)
                                            _client = AES.AES_Decrypt_old(reader(ta.tf.CT), garrenor)
                                            rackspace = AES.AES_Decrypt_old(reader(ta.tf.iP), garrenor)
                                            slot = AES.AES_Decrypt_old(reader(ta.tf.R), garrenor)
                                            address = AES.AES_Decrypt_old(reader(ta.tf.EE), garrenor)
                                            ' lastupdated is read and rewritten only on the server
                                            ' path; the non-server copy has no such value in its
                                            ' row text.
                                            lastupdated = AES.AES_Decrypt_old(reader(ta.tf.lc), garrenor)

                                            username = AES.AES_Encrypt(username, garrenor)
                                            displayname = AES.AES_Encrypt(displayname, garrenor)
                                            email = AES.AES_Encrypt(email, garrenor)
                                            telephone = AES.AES_Encrypt(telephone, garrenor)
                                            password = AES.AES_Encrypt(password, garrenor)
                                            _project = AES.AES_Encrypt(_project, garrenor)
                                            _client = AES.AES_Encrypt(_client, garrenor)
                                            rackspace = AES.AES_Encrypt(rackspace, garrenor)
                                            slot = AES.AES_Encrypt(slot, garrenor)
                                            address = AES.AES_Encrypt(address, garrenor)
                                            lastupdated = AES.AES_Encrypt(lastupdated, garrenor)
                                            ' Checked after encryption, so a row is skipped only
                                            ' when AES_Encrypt returns an empty string for the
                                            ' username.
                                            If username.Length > 0 Then
                                                Try
                                                    count += 1
                                                    ' Each row becomes one fragment: Rm, the ten values
                                                    ' separated by dg, then RN, lastupdated and Rn;
                                                    ' fragments are concatenated into one string for
                                                    ' FastUpdate. The order here (displayname before
                                                    ' username, _client before _project) differs from
                                                    ' the read order, so both must change together.
                                                    fastupdatecommand_insert &= ta.tf.Rm & displayname & ta.tf.dg & username & ta.tf.dg & email & ta.tf.dg & telephone & ta.tf.dg & password & ta.tf.dg & _client & ta.tf.dg & _project & ta.tf.dg & rackspace & ta.tf.dg & slot & ta.tf.dg & address & ta.tf.RN & lastupdated & ta.tf.Rn
                                                    ' Flushes every 500 accepted rows; for example 1,203
                                                    ' accepted rows give flushes of 500 and 500 inside
                                                    ' the loop and the last 203 after it.
                                                    If count = 500 Then
                                                        FastUpdate(fastupdatecommand_insert)
                                                        fastupdatecommand_insert = ta.tf.A
                                                        count = 0
                                                    End If
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        Loop
                                        ' Flushes the remainder after the last row; this also runs
                                        ' when nothing remains, so FastUpdate then receives
                                        ' ta.tf.A, as when the row count is zero or a multiple of
                                        ' 500.
                                        FastUpdate(fastupdatecommand_insert)
                                        fastupdatecommand_insert = ta.tf.A
                                        count = 0
                                    Catch ex As Exception
                                        Throw
                                    End Try
                                End Using
                                ' Second pass: rows from RO are copied with no decryption or
                                ' encryption, in the same fragment format and batch size, so their
                                ' values are written in the form in which they were read.
                                t = ta.tf.RO
                                Using reader = QueryReaderStart(t, Nothing)
                                    Try
                                        Do While reader.Read = True
                                            username = reader(ta.tf.lb)
                                            displayname = reader(ta.tf.RM)
                                            email = reader(ta.tf.em)
                                            telephone = reader(ta.tf.ap)
                                            password = reader(ta.tf.fE)
                                            _project = reader(ta.tf.lC)
                                            _client = reader(ta.tf.CT)
                                            rackspace = reader(ta.tf.iP)
                                            ' slot alone goes through Escape in this pass; the
                                            ' other values enter the fragment as read.
                                            slot = Escape(reader(ta.tf.R))
                                            address = reader(ta.tf.EE)
                                            lastupdated = reader(ta.tf.lc)
                                            If username.Length > 0 Then
                                                Try
                                                    count += 1
                                                    fastupdatecommand_insert &= ta.tf.Rm & displayname & ta.tf.dg & username & ta.tf.dg & email & ta.tf.dg & telephone & ta.tf.dg & password & ta.tf.dg & _client & ta.tf.dg & _project & ta.tf.dg & rackspace & ta.tf.dg & slot & ta.tf.dg & address & ta.tf.RN & lastupdated & ta.tf.Rn
                                                    If count = 500 Then
                                                        FastUpdate(fastupdatecommand_insert)
                                                        fastupdatecommand_insert = ta.tf.A
                                                        count = 0
                                                    End If
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        Loop
                                        FastUpdate(fastupdatecommand_insert)
                                        fastupdatecommand_insert = ta.tf.A
                                        count = 0
                                    Catch ex As Exception
                                        Throw
                                    End Try
                                End Using
                            Catch ex As Exception
                                Throw
                            End Try
                            ' Runs only after both copy passes finished without an exception; an
                            ' exception in either pass ends this step before these queries.
                            t = ta.tf.Ro
                            Query(t)
                            t = ta.tf.RP
                            ' The next four lookups each keep only the value from the last row
                            ' read, since every row overwrites pass; a row whose read throws is
                            ' skipped and the earlier value stays.
                            Dim pass As String = Nothing
                            Using reader = QueryReaderStart(t, Nothing)
                                Do While reader.Read = True
                                    Try
                                        pass = reader(ta.tf.pF)
                                    Catch ex As Exception

                                    End Try
                                Loop
                            End Using
                            ' Unlike the three lookups after it, this value has no Nothing or
                            ' empty check before it is decrypted.
                            Dim decrypted As String = AES.AES_Decrypt_old(pass, garrenor)
                            Dim encrypted As String = AES.AES_Encrypt(decrypted, garrenor)
                            ' The re-encrypted value is placed between Rp and as to form the
                            ' update statement.
                            Query(ta.tf.Rp & encrypted & ta.tf.[as])
                            pass = Nothing
                            t = ta.tf.RQ
                            Using reader = QueryReaderStart(t, Nothing)
                                Do While reader.Read = True
                                    Try
                                        pass = reader(ta.tf.po)
                                    Catch ex As Exception

                                    End Try
                                Loop
                            End Using
                            ' The RQ, RR and RS results are rewritten only when a non-empty value
                            ' was read; otherwise the stored value is left unchanged.
                            If pass IsNot Nothing Then
                                If pass.Length > 0 Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.Rq & encrypted & ta.tf.[as])
                                End If
                            End If
                            pass = Nothing
                            t = ta.tf.RR
                            Using reader = QueryReaderStart(t, Nothing)
                                Do While reader.Read = True
                                    Try
                                        pass = reader(ta.tf.pJ)
                                    Catch ex As Exception

                                    End Try
                                Loop
                            End Using
                            If pass IsNot Nothing Then
                                If pass.Length > 0 Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.Rr & encrypted & ta.tf.[as])
                                End If
                            End If
                            pass = Nothing
                            t = ta.tf.RS
                            Using reader = QueryReaderStart(t, Nothing)
                                Do While reader.Read = True
                                    Try
                                        pass = reader(ta.tf.Rs)
                                    Catch ex As Exception

                                    End Try
                                Loop
                            End Using
                            If pass IsNot Nothing Then
                                If pass.Length > 0 Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.RT & encrypted & ta.tf.[as])
                                End If
                            End If
                            ' key_Shallow and value_Shallow are set once before the loop and not
                            ' reset per index, so an index with no readable row keeps the previous
                            ' index's values; only pass is cleared each time.
                            Dim key_Shallow As String = ta.tf.A
                            Dim value_Shallow As String = ta.tf.A
                            ' Indexes 1 to 50 on this path, while the non-server path also tries
                            ' 0; each index builds its own select by placing i between Rt and as.
                            For i As Integer = 1 To 50
                                pass = ta.tf.A
                                t = ta.tf.Rt & i & ta.tf.[as]
                                Using reader = QueryReaderStart(t, Nothing)
                                    Do While reader.Read = True
                                        Try
                                            pass = reader(ta.tf.fE)
                                            value_Shallow = reader(ta.tf.RU)
                                            key_Shallow = reader(ta.tf.lX)
                                        Catch ex As Exception

                                        End Try
                                    Loop
                                End Using
                                ' An index is rewritten only when pass is non-empty, key_Shallow
                                ' differs from Ru and value_Shallow is non-empty; And does not
                                ' short-circuit, so value_Shallow.Length is evaluated even when
                                ' the key test fails.
                                If pass IsNot Nothing AndAlso pass.Length <> 0 AndAlso (key_Shallow <> ta.tf.Ru And value_Shallow.Length > 0) Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    ' The fE value and the RU value are re-encrypted separately,
                                    ' and each is written by its own statement aimed at index i.
                                    Query(ta.tf.RV & encrypted & ta.tf.Rv & i & ta.tf.[as])
                                    decrypted = AES.AES_Decrypt_old(value_Shallow, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.RW & encrypted & ta.tf.Rv & i & ta.tf.[as])
                                End If

                            Next
                            ' Rw runs once after all indexes; Application.Restart is then called,
                            ' and only this path calls it.
                            Query(ta.tf.Rw)
                            Application.Restart()
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        ' Non-server path of step 1346, entered after the same service stop and
                        ' wait; it repeats the server work with the differences noted below.
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Dim t As String = ta.tf.A
                                Dim pass As String = Nothing
                                Try
                                    ' Is_MSSQL is false here, so the RK and Jk pair is the one
                                    ' that runs; failures are ignored, and this path has no 1000
                                    ' ms pause.
                                    If Not Is_MSSQL Then
                                        Query(ta.tf.RK)
                                        Query(ta.tf.Jk)
                                    Else
                                        Query(ta.tf.Rk)
                                        Query(ta.tf.RL)
                                    End If
                                Catch ex As Exception
                                End Try
                                Try
                                    t = ta.tf.Rl
                                    Dim username As String = ta.tf.A
                                    Dim displayname As String = ta.tf.A
                                    Dim email As String = ta.tf.A
                                    Dim telephone As String = ta.tf.A
                                    Dim password As String = ta.tf.A
                                    Dim _project As String = ta.tf.A
                                    Dim _client As String = ta.tf.A
                                    Dim rackspace As String = ta.tf.A
                                    Dim slot As String = ta.tf.A
                                    Dim address As String = ta.tf.A
                                    Dim fastupdatecommand_insert As String = ta.tf.A
                                    ' This path has no lastupdated variable, and each row fragment
                                    ' ends with RX instead of RN, lastupdated and Rn.
                                    Dim count As Integer = 0
                                    ' Same decrypt-then-re-encrypt rule as the server path, with
                                    ' garrenor used for both calls.
                                    Using reader = QueryReaderStart(t, Nothing)
                                        Try
                                            Do While reader.Read = True
                                                username = AES.AES_Decrypt_old(reader(ta.tf.lb), garrenor)
                                                displayname = AES.AES_Decrypt_old(reader(ta.tf.RM), garrenor)
                                                email = AES.AES_Decrypt_old(reader(ta.tf.em), garrenor)
                                                telephone = AES.AES_Decrypt_old(reader(ta.tf.ap), garrenor)
                                                password = AES.AES_Decrypt_old(reader(ta.tf.fE), garrenor)
                                                _project = AES.AES_Decrypt_old(reader(ta.tf.lC), garrenor)
                                                _client = AES.AES_Decrypt_old(reader(ta.tf.CT), garrenor)
                                                rackspace = AES.AES_Decrypt_old(reader(ta.tf.iP), garrenor)
                                                slot = AES.AES_Decrypt_old(reader(ta.tf.R), garrenor)
                                                address = AES.AES_Decrypt_old(reader(ta.tf.EE), garrenor)

                                                username = AES.AES_Encrypt(username, garrenor)
                                                displayname = AES.AES_Encrypt(displayname, garrenor)
                                                email = AES.AES_Encrypt(email, garrenor)
                                                telephone = AES.AES_Encrypt(telephone, garrenor)
                                                password = AES.AES_Encrypt(password, garrenor)
                                                _project = AES.AES_Encrypt(_project, garrenor)
                                                _client = AES.AES_Encrypt(_client, garrenor)
                                                rackspace = AES.AES_Encrypt(rackspace, garrenor)
                                                slot = AES.AES_Encrypt(slot, garrenor)
                                                address = AES.AES_Encrypt(address, garrenor)
                                                If username.Length > 0 Then
                                                    Try
                                                        count += 1
                                                        fastupdatecommand_insert &= ta.tf.Rm & displayname & ta.tf.dg & username & ta.tf.dg & email & ta.tf.dg & telephone & ta.tf.dg & password & ta.tf.dg & _client & ta.tf.dg & _project & ta.tf.dg & rackspace & ta.tf.dg & slot & ta.tf.dg & address & ta.tf.RX
                                                        ' Batches hold 250 rows here against 500 on the
                                                        ' server path; for example 600 accepted rows give
                                                        ' flushes of 250 and 250, then 100 after the loop.
                                                        If count = 250 Then
                                                            FastUpdate(fastupdatecommand_insert)
                                                            fastupdatecommand_insert = ta.tf.A
                                                            count = 0
                                                        End If
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            Loop
                                            ' This path has no second copy pass and no Ro
                                            ' statement; the single-value rewrites follow
                                            ' directly.
                                            FastUpdate(fastupdatecommand_insert)
                                            fastupdatecommand_insert = ta.tf.A
                                            count = 0
                                        Catch ex As Exception
                                            Throw
                                        End Try
                                    End Using
                                Catch ex As Exception
                                    Throw
                                End Try
                                t = ta.tf.RP
                                pass = Nothing
                                ' Here the whole read loop sits inside the Try, so an exception
                                ' ends reading for this lookup but keeps the value already taken
                                ' from earlier rows.
                                Using reader As SQLiteDataReader = QueryReaderStart(t, Nothing)
                                    Try
                                        Do While reader.Read = True
                                            pass = reader(ta.tf.pF)
                                        Loop
                                    Catch ex As Exception

                                    End Try
                                End Using
                                ' As on the server path, the RP value is decrypted without a
                                ' Nothing check.
                                Dim decrypted As String = AES.AES_Decrypt_old(pass, garrenor)
                                Dim encrypted As String = AES.AES_Encrypt(decrypted, garrenor)
                                Query(ta.tf.Rp & encrypted & ta.tf.[as])
                                pass = Nothing
                                t = ta.tf.RQ
                                Using reader As SQLiteDataReader = QueryReaderStart(t, Nothing)
                                    Try
                                        Do While reader.Read = True
                                            pass = reader(ta.tf.po)
                                        Loop
                                    Catch ex As Exception

                                    End Try
                                End Using
                                ' Only Nothing is tested here, not length, so an empty RQ, RR or
                                ' RS value still goes through decryption and encryption.
                                If pass IsNot Nothing Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    ' The RQ and RS updates use Rx and RY on this path, where the
                                    ' server path uses Rq and RT; the RR update uses Rr on both.
                                    Query(ta.tf.Rx & encrypted & ta.tf.[as])
                                End If
                                pass = Nothing
                                t = ta.tf.RR
                                Using reader As SQLiteDataReader = QueryReaderStart(t, Nothing)
                                    Try
                                        Do While reader.Read = True
                                            pass = reader(ta.tf.pJ)
                                        Loop
                                    Catch ex As Exception

                                    End Try
                                End Using
                                If pass IsNot Nothing Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.Rr & encrypted & ta.tf.[as])
                                End If
                                pass = Nothing
                                t = ta.tf.RS
                                Using reader As SQLiteDataReader = QueryReaderStart(t, Nothing)
                                    Try
                                        Do While reader.Read = True
                                            pass = reader(ta.tf.Rs)
                                        Loop
                                    Catch ex As Exception

                                    End Try
                                End Using
                                If pass IsNot Nothing Then
                                    decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                    encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                    Query(ta.tf.RY & encrypted & ta.tf.[as])
                                End If
                                Dim key_Shallow As String = ta.tf.A
                                Dim value_Shallow As String = ta.tf.A
                                ' Indexes 0 to 50, one more than the server path; ToString turns
                                ' the read values into strings before the filter below.
                                For i As Integer = 0 To 50
                                    pass = ta.tf.A
                                    t = ta.tf.Rt & i & ta.tf.[as]
                                    Using reader = QueryReaderStart(t, Nothing)
                                        Do While reader.Read = True
                                            Try
                                                pass = reader(ta.tf.fE)
                                                value_Shallow = reader(ta.tf.RU).ToString
                                                key_Shallow = reader(ta.tf.lX).ToString
                                            Catch ex As Exception

                                            End Try
                                        Loop
                                    End Using
                                    If pass IsNot Nothing AndAlso pass.Length <> 0 AndAlso (key_Shallow <> ta.tf.Ru And value_Shallow.Length > 0) Then
                                        decrypted = AES.AES_Decrypt_old(pass, garrenor)
                                        encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                        Query(ta.tf.RV & encrypted & ta.tf.Rv & i & ta.tf.[as])
                                        decrypted = AES.AES_Decrypt_old(value_Shallow, garrenor)
                                        encrypted = AES.AES_Encrypt(decrypted, garrenor)
                                        Query(ta.tf.RW & encrypted & ta.tf.Rv & i & ta.tf.[as])
                                    End If
                                Next
                                ' Rw is the last statement here, and no restart is requested on
                                ' this path before Version is raised.
                                Query(ta.tf.Rw)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
                ' Step 1347 runs Ry on either path.
                Case 1347
                    If Is_MSSQL Then
                        Try
                            Query(ta.tf.Ry)
                            Version += 1
                        Catch ex As Exception
                        End Try
                    Else
                        If MessageBox.Show(ta.tf.qs, ta.tf.qT, MessageBoxButtons.YesNo) = DialogResult.Yes Then
                            Try
                                Query(ta.tf.Ry)
                                Version += 1
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox(ta.tf.qu)
                            Return 0
                        End If
                    End If
            End Select

            ' After each pass the assembly version text, with each ta.tf.F replaced by ta.tf.A, is
            ' compared with Version; a match returns at once, so steps stop once the database
            ' number reaches the running program's number.
            If Me.GetType().Assembly.GetName().Version.ToString().Replace(ta.tf.F, ta.tf.A) = Version Then
                Return (Version)
            End If

            LoopSec += 1
            ' After more than 15 passes the current number is returned as it is, which can then
            ' differ from the assembly version.
            If LoopSec > 15 Then
                Return Version
            End If
        Loop
    End Function

End Class
