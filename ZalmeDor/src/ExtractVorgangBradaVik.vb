' Imports XML order files from an "in" folder as IntraSell booking transactions, then files each
' source under a sibling "ok" or "nok" folder. LoadFile runs the import synchronously, while
' LoadFileBackground packs its arguments into LoadFileArgs and runs the same LoadFileNonUIThread
' on a Task. The list of loaded filenames is shared by all calls on one instance, so a repeated
' path only triggers cleanup. On success the order is reported to the interface, queued in
' FormStart.ListPopUps and announced through NewOrderLoaded. On failure the error is logged,
' mailed and queued in FormStart.ListErrors, and the file is moved to "nok".
Imports System.IO
Imports IntraSell_DLL
Imports IntraSell_Net_Base

Public Class ExtractVorgangBradaVik
    ''' <summary>
    ''' Raised on the thread that runs LoadFileNonUIThread, so handlers run on a worker thread when
    ''' the load was started by LoadFileBackground.
    ''' </summary>
    Event NewOrderLoaded(order As ExternalOrder)

    ''' <summary>
    ''' Holds every path this instance has seen, and entries are never removed. A second call with
    ''' the same path skips the import and deletes the source only when an "ok" or "nok" copy
    ''' already exists.
    ''' </summary>
    Dim geladeneDataien As New List(Of String)
    ''' <summary>
    ''' One importer instance is reused for every file this object loads.
    ''' </summary>
    Dim importVorgang As New ImportVorgang

    Public Sub LoadFile(ByVal filename As String, ByVal system As String, ByVal interfaceSchnittstelle As InterfaceSchnittstelle, ByVal rethrowException As Boolean)

        LoadFileNonUIThread(filename, system, interfaceSchnittstelle, rethrowException)
    End Sub


    ''' <summary>
    ''' Returns as soon as the Task starts. An exception rethrown because rethrowException is set
    ''' stays inside the Task and does not reach this caller.
    ''' </summary>
    Public Sub LoadFileBackground(ByVal filename As String, ByVal system As String, ByVal interfaceSchnittstelle As InterfaceSchnittstelle, ByVal rethrowException As Boolean)
        Dim a As New LoadFileArgs
        With a
            .filename = filename
            .system = system
            .interfaceSchnittstelle = interfaceSchnittstelle
            .rethrowException = rethrowException
        End With
        Dim t As New Task(AddressOf LoadFileNonUIThreadTask, a)
        t.Start()
    End Sub


    ''' <summary>
    ''' Bundles the four parameters into the single state object that the Task constructor accepts.
    ''' </summary>
    Class LoadFileArgs
        Public Property filename As String
        Public Property system As String
        Public Property interfaceSchnittstelle As InterfaceSchnittstelle
        Public Property rethrowException As Boolean
    End Class
    Private Sub LoadFileNonUIThreadTask(args As LoadFileArgs)
        LoadFileNonUIThread(args.filename, args.system, args.interfaceSchnittstelle, args.rethrowException)
    End Sub
    Public Sub LoadFileNonUIThread(ByVal filename As String, ByVal system As String, ByVal interfaceSchnittstelle As InterfaceSchnittstelle, ByVal rethrowException As Boolean)
        Try
            ModuleLog.WriteLog(system & "-> Lade Datei " & filename)
            ' The "ok" and "nok" targets are derived by replacing the last "\in\" segment, so any
            ' other path is rejected.
            If Not filename.Contains(FolderUtil.Pfad("\in\")) Then
                Throw New Exception(String.Format("Die Datei {0} ist nicht im Verzeichnis 'in'!", filename))
            End If
            If geladeneDataien.Contains(filename) Then
                Dim aktFile As String
                aktFile = FolderUtil.Nachbar(filename, "ok")
                If IO.File.Exists(aktFile) Then
                    ModuleLog.WriteLog(system & "-> Lösche Datei " & filename & ", weil bereits in OK.")
                    IO.File.Delete(filename)
                End If
                aktFile = FolderUtil.Nachbar(filename, "nok")
                If IO.File.Exists(aktFile) Then
                    ModuleLog.WriteLog(system & "-> Lösche Datei " & filename & ", weil bereits in NOK.")
                    IO.File.Delete(filename)
                End If
                Exit Sub
            End If
            ' The path is recorded before any work, so a file that fails later still counts as
            ' already seen.
            geladeneDataien.Add(filename)
            Dim finfo As New FileInfo(filename)

            If Not Directory.Exists("in") Then
                Directory.CreateDirectory("in")
            End If
            CreateSourceMoveDirectories(filename)

            ' The copy under the working directory's "in" folder is what gets parsed and what
            ' ExternalOrder.externalFile points to. The original path is what later moves to "ok"
            ' or "nok".
            Dim neuerFilename As String = Path.Combine(Directory.GetCurrentDirectory(), "in", finfo.Name)
            If neuerFilename <> filename Then
                If IO.File.Exists(neuerFilename) Then IO.File.Delete(neuerFilename)
                IO.File.Copy(filename, neuerFilename)
            End If

            Dim neuVorgang As dsVorgang.buchvorgangRow

            Dim auftrag As New DataSet

            ' InferSchema builds the tables and columns from the XML itself, so no schema file is
            ' needed.
            auftrag.ReadXml(neuerFilename, XmlReadMode.InferSchema)
            ' The order number is the file name without ".xml", so "A123.xml" gives "A123".
            Dim _auftragsnr As String = finfo.Name.Replace(".xml", "")
            neuVorgang = importVorgang.buchVorgang_Create_Auftrag(auftrag, system, _auftragsnr)

            ' A null row means no transaction was created. The file still counts as processed and
            ' moves to "ok".
            If Not FunctionsDB.IsNull(neuVorgang) Then
                interfaceSchnittstelle.OrderImportiert(neuVorgang)
                Dim order As New ExternalOrder With {.externalFile = neuerFilename, .externalOrderId = _auftragsnr, .system = system, .intraSellOrder = neuVorgang, .interfaceSchnittstelle = interfaceSchnittstelle}
                FormStart.ListPopUps.Add(order)
                RaiseEvent NewOrderLoaded(order)
            End If

            ModuleLog.WriteLog(system & "-> OK " & filename)
            Dim nFn As String = FolderUtil.Nachbar(filename, "ok")

            ' An existing target is deleted first because File.Move throws when the destination
            ' already exists.
            If IO.File.Exists(nFn) Then IO.File.Delete(nFn)
            IO.File.Move(filename, nFn)

        Catch ex As Exception
            ' This short message goes to ListErrors and the mail subject. fullMsg below collects
            ' the details, joined without separators.
            Dim errMsg As String = String.Format("Datei {0} vom System {1} konnte nicht verarbeitet werden. Ursache: {2}.", filename, system, ex.Message)
            FormStart.ListErrors.Add(errMsg)
            Dim fullMsg As String = String.Empty
            fullMsg &= system & "-> ERROR:" & errMsg
            fullMsg &= system & "-> ERROR:" & ex.Message
            fullMsg &= system & "-> ERROR:" & ex.StackTrace
            ' A missing or unreadable file leaves its content out of the message.
            Try
                fullMsg &= system & "-> ERROR:" & File.ReadAllText(filename)
            Catch ex4 As Exception
            End Try
            If ex.InnerException IsNot Nothing Then
                fullMsg &= system & "-> ERROR:" & ex.InnerException.Message
                fullMsg &= system & "-> ERROR:" & ex.InnerException.StackTrace
            End If
            ModuleLog.WriteLog(fullMsg)
            ' A failed mail is only logged, so the file is still moved to "nok".
            Try
                'Informiere IT per Email!
                Dim notify = New ServiceSMS.KundenNotifizierung With {.EmailBetreff = FunctionsVars.VarValue("FIRMA") & " " & errMsg, .Nachricht = fullMsg}
                Call ErrorMailer.SendSync(notify)
            Catch ex2 As Exception
                ModuleLog.WriteLog(system & "-> ERROR:" & ex2.Message)
            End Try
            Try
                ModuleLog.WriteLog(system & "-> NOK " & filename)
                ' Any earlier result of the same name in "nok" is overwritten.
                Dim nokFn As String = FolderUtil.Nachbar(filename, "nok")
                If IO.File.Exists(nokFn) Then IO.File.Delete(nokFn)
                IO.File.Move(filename, nokFn)
                IO.File.Delete(filename)
            Catch ex3 As Exception
                ModuleLog.WriteLog(system & "-> ERROR:" & ex3.Message)
            End Try
            If rethrowException Then
                ' Throw ex restarts the stack trace at this line, but the original trace has
                ' already been logged above.
                Throw ex
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Creates the "ok" and "nok" folders next to the source file's directory before processing, so
    ''' the later File.Move has a target folder.
    ''' </summary>
    Private Sub CreateSourceMoveDirectories(ByVal path As String)
        Dim sourceDirectory As String = IO.Path.GetDirectoryName(path)
        Dim directoryOK As String = FolderUtil.Nachbar(sourceDirectory, "ok")
        If Not Directory.Exists(directoryOK) Then Directory.CreateDirectory(directoryOK)
        Dim directoryNOK As String = FolderUtil.Nachbar(sourceDirectory, "nok")
        If Not Directory.Exists(directoryNOK) Then Directory.CreateDirectory(directoryNOK)
    End Sub


End Class
