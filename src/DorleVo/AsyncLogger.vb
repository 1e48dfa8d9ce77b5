Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Threading
Imports System.Collections.Concurrent

''' <summary>
''' One writer thread drains a bounded queue, so callers never wait on disk I/O.
''' </summary>
Public Class AsyncLogger
    ' Internal data structures
    Private _queue As BlockingCollection(Of String)
    Private _worker As Task
    Private _cts As CancellationTokenSource
    Private _logDir As String
    Private _logFilePath As String
    Private _writer As StreamWriter
    ' Lines accepted by Log and not yet written by WriteBatch
    Private _unwritten As Integer
    Private _appName As String = "DmsNavigator"
    Private ReadOnly _lineSep As String = Environment.NewLine

    ' Constructor
    Public Sub New()
    End Sub

    ' Initialize logger for an application (default name "DmsNavigator")
    Public Sub Init(Optional appName As String = "DmsNavigator")
        If appName IsNot Nothing Then _appName = appName
        Dim appDataRoot As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        _logDir = Path.Combine(appDataRoot, _appName, "Logs")
        Directory.CreateDirectory(_logDir)

        ' Prepare current day log file (open for append)
        _logFilePath = Path.Combine(_logDir, DateTime.Now.ToString("yyyy-MM-dd") & ".log")
        ' Open FileStream and StreamWriter with large encoding buffer
        _writer = New StreamWriter(New FileStream(_logFilePath, FileMode.Append, FileAccess.Write, FileShare.ReadWrite, 65536, True), Encoding.UTF8)
        ' Flushing is left to WriteBatch, Flush and Shutdown, so each batch reaches disk with one
        ' flush.
        _writer.AutoFlush = False

        ' Create a bounded queue to prevent unbounded memory growth (e.g., capacity 32768 entries)
        _unwritten = 0
        _queue = New BlockingCollection(Of String)(boundedCapacity:=32768)

        ' Start the background logging worker
        _cts = New CancellationTokenSource()
        ' The token is captured once; Shutdown cancels it only after the worker has had its wait.
        _worker = Task.Run(Sub() ProcessQueue(_cts.Token))

        ' Clean up old log files (delete those older than 7 days)
        CleanupOldLogs(_logDir, 7)

        ' Hook into shutdown events to flush/stop gracefully
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf OnProcessExit
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf OnUnhandled
    End Sub

    ' Enqueue a log message with a given level
    Public Sub Log(message As String, Optional level As LogLevel = LogLevel.Info)
        If _queue Is Nothing Then
            ' Ensure initialized (auto-init on first use)
            Init()
        End If
        Dim line As String = FormatLine(message, level)
        ' TryAdd without a timeout fails at once when 32768 lines are queued. One oldest line is
        ' dropped and the add retried; if another producer takes the slot first, this line is
        ' lost.
        Interlocked.Increment(_unwritten)
        If Not _queue.TryAdd(line) Then
            ' Queue full: drop oldest message and enqueue new one
            Dim dummy As String = Nothing
            If _queue.TryTake(dummy) Then
                If Not _queue.TryAdd(line) Then Interlocked.Decrement(_unwritten)
            End If
            Interlocked.Decrement(_unwritten)
        End If
    End Sub

    ' Enqueue a log message for an exception (including stack trace)
    Public Sub LogException(ex As Exception, Optional context As String = Nothing)
        Dim sb As New StringBuilder()
        If Not String.IsNullOrEmpty(context) Then
            sb.AppendLine("Context: " & context)
        End If
        sb.AppendLine("Exception: " & ex.GetType().FullName)
        sb.AppendLine("Message: " & ex.Message)
        sb.AppendLine("StackTrace:")
        sb.AppendLine(ex.StackTrace)
        If ex.InnerException IsNot Nothing Then
            sb.AppendLine("--- Inner Exception ---")
            sb.AppendLine(ex.InnerException.ToString())
        End If
        Log(sb.ToString(), LogLevel.Error)
    End Sub

    ' Flush all queued messages to the log file (blocks until flushed)
    Public Sub Flush()
        If _queue Is Nothing Then Return
        ' Wait until queued and batched lines are written by background thread
        While (_queue.Count > 0 OrElse Volatile.Read(_unwritten) > 0) AndAlso Not _worker.IsCompleted
            Thread.Sleep(10)
        End While
        ' StreamWriter is not thread-safe; the same lock as WriteBatch keeps this flush out of a
        ' half-written batch.
        SyncLock _writer
            _writer.Flush()
        End SyncLock
    End Sub

    ' Shutdown logger (completes the queue and optionally waits for worker to finish)
    Public Sub Shutdown()
        If _queue Is Nothing Then Return
        ' After CompleteAdding the worker's loop ends once the queue is empty.
        _queue.CompleteAdding()
        Try
            ' Wait returns after 3000 ms even if the worker is still draining.
            _worker?.Wait(3000) ' give some time for the worker to flush
        Catch
            ' ignore exceptions from waiting (e.g., AggregateException)
        End Try
        ' After worker finished (or timeout), perform final flush and dispose writer
        SyncLock _writer
            _writer.Flush()
            _writer.Dispose()
        End SyncLock
        ' Dispose resources
        _cts.Cancel()
        _cts.Dispose()
        _queue.Dispose()
        ' With _queue cleared, a later Log call runs Init again, opening a new writer and worker.
        _queue = Nothing
    End Sub

    ' === ZIP and Upload Method (no Dms dependency) ===
    ' This ensures that all logs for the day are flushed, then compresses them into a single ZIP file 
    ' in a staging directory for later upload or transfer.
    Public Function ZipAndUploadToday(Optional uploadStagingDir As String = "D:\dms\logs") As String
        ' 1. Flush any pending log data to disk
        Flush()
        ' 2. Compute today's log file path
        Dim logDir As String = _logDir
        ' This is the file Init opened, even when the date has changed since.
        Dim todayLogPath As String = _logFilePath
        ' 3. Compute destination ZIP filename: include machine name and current date (yyMMdd)
        Dim machine As String = Environment.MachineName
        Dim dateStamp As String = DateTime.Now.ToString("yyMMdd")
        ' Ensure staging directory exists
        Directory.CreateDirectory(uploadStagingDir)
        ' Any existing temp ZIP is deleted, because ZipArchiveMode.Create cannot open a file that
        ' already exists.
        Dim tempZipPath As String = Path.Combine(uploadStagingDir, $"temp-{machine}-{dateStamp}.zip")
        ' 4. Create a ZIP archive containing the day's log file
        If File.Exists(tempZipPath) Then
            File.Delete(tempZipPath)
        End If
        ' The log is still open for writing with FileShare.ReadWrite, which allows it to be read
        ' here.
        Using archive As ZipArchive = ZipFile.Open(tempZipPath, ZipArchiveMode.Create)
            ' Add the log file to the archive (entry name can just be the filename)
            archive.CreateEntryFromFile(todayLogPath, Path.GetFileName(todayLogPath), CompressionLevel.Optimal)
        End Using
        Return tempZipPath
    End Function

    ' Zips today's log and renames the ZIP with the server and machine name
    Public Sub ZipAndUploadWithDms(dms As clsDmsData)
        Dim machine As String = Environment.MachineName
        Dim dateStamp As String = DateTime.Now.ToString("yyMMdd")
        Dim defaultDir As String = "D:\dms\logs"
        ' Generate the ZIP using the default directory
        Dim tempZipPath = ZipAndUploadToday(defaultDir)
        ' Rename with server and machine name
        Dim finalZipPath As String = Path.Combine(defaultDir, $"{dms.ServerName}-{machine}-{dateStamp}.zip")
        ' File.Move fails if the target exists, so any earlier ZIP for the day is removed first.
        If File.Exists(finalZipPath) Then
            File.Delete(finalZipPath)
        End If
        File.Move(tempZipPath, finalZipPath)
        Dim fileCopy As New clsDmsData
    End Sub

    ' Formats a log line with timestamp, thread ID, and level
    Private Function FormatLine(message As String, level As LogLevel) As String
        Dim timestamp As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
        Dim threadId As Integer = Thread.CurrentThread.ManagedThreadId
        Return $"[{timestamp}] [{level}] [T{threadId}] {message}{_lineSep}"
    End Function

    ' Background processing loop: consumes from queue and writes to file in batches
    Private Sub ProcessQueue(ct As CancellationToken)
        Try
            Dim batch As New List(Of String)(128)
            Dim sw As StreamWriter = _writer
            Do
                Dim item As String = Nothing
                ' The 50 ms timeout means a partial batch reaches disk within about 50 ms of the
                ' queue going idle.
                If Not _queue.TryTake(item, 50, ct) Then
                    ' No new item (timed out) - flush if batch has data
                    If batch.Count > 0 Then
                        WriteBatch(sw, batch)
                    End If
                Else
                    batch.Add(item)
                    ' Full batches of 128 lines are written under a single lock and flush.
                    If batch.Count >= 128 Then
                        WriteBatch(sw, batch)
                    End If
                End If
            Loop While Not _queue.IsCompleted OrElse _queue.Count <> 0
            ' Final flush in case any remaining items
            If batch.Count > 0 Then WriteBatch(sw, batch)
        Catch oce As OperationCanceledException
        Catch ex As Exception
            ' If logging fails in the background thread, try to write the failure to the log file
            Try
                SyncLock _writer
                    ' This write bypasses the queue. The inner Catch swallows any failure, so the
                    ' worker never ends with an exception.
                    _writer.WriteLine(FormatLine("Logger worker crashed: " & ex.ToString(), LogLevel.Fatal))
                    _writer.Flush()
                End SyncLock
            Catch
            End Try
        End Try
    End Sub

    ' Writes a batch of log lines and flushes
    Private Sub WriteBatch(sw As StreamWriter, batch As List(Of String))
        SyncLock sw
            For Each line In batch
                sw.Write(line)
            Next
            sw.Flush()
        End SyncLock
        Interlocked.Add(_unwritten, -batch.Count)
        ' The batch is cleared only after a successful write. A write failure ends the worker with
        ' those lines unwritten.
        batch.Clear()
    End Sub

    ' Deletes log files older than specified days
    Private Sub CleanupOldLogs(logDir As String, daysToKeep As Integer)
        Try
            Dim cutoff As DateTime = DateTime.Now.AddDays(-daysToKeep)
            For Each logFile In Directory.GetFiles(logDir, "*.log")
                Dim info As New FileInfo(logFile)
                ' Age comes from LastWriteTime, not the date in the name. With daysToKeep 7, a
                ' file last written 8 days ago is deleted.
                If info.LastWriteTime < cutoff Then
                    info.Delete()
                End If
            Next
        Catch ex As Exception
            ' Log deletion failure to internal log (will go to the same or a new log file)
            Log("Failed to clean up old log files: " & ex.Message, LogLevel.Warn)
        End Try
    End Sub

    ' Event handler for process exit: flush and shutdown logger
    Private Sub OnProcessExit(sender As Object, e As EventArgs)
        Try
            Shutdown()
        Catch
        End Try
    End Sub

    ' Event handler for unhandled exceptions: log the exception and flush
    Private Sub OnUnhandled(sender As Object, e As UnhandledExceptionEventArgs)
        Try
            Log("Unhandled exception terminating: " & e.ExceptionObject.ToString(), LogLevel.Fatal)
            ' Flush waits until the worker has written every queued line, then flushes the
            ' writer.
            Flush()
        Catch
        End Try
    End Sub

    ' Log levels
    Public Enum LogLevel
        ''' <summary>
        ''' Values run 0 to 5 in order of severity; Info is 2 and is Log's default.
        ''' </summary>
        Trace
        Debug
        Info
        Warn
        [Error]
        Fatal
    End Enum
End Class
