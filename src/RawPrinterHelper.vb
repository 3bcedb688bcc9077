' Sends raw bytes to a Windows printer through the winspool spooler API. SendBytesToPrinter opens
' the printer and starts a RAW document and page. It then copies the bytes into unmanaged memory
' for WritePrinter and ends the page and the document. CutPaper concatenates two byte sequences,
' choosing the second by its flag, and passes the result to SendBytesToPrinter.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Public NotInheritable Class RawPrinterHelper

    ''' <summary>
    ''' DOC_INFO_1 layout for StartDocPrinter level 1, with ANSI strings to match the A entry
    ''' points.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure DOCINFOA
        <MarshalAs(UnmanagedType.LPStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPStr)> Public pDataType As String
    End Structure

    <DllImport("winspool.Drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)>
    Private Shared Function OpenPrinter(src As String, ByRef hPrinter As IntPtr, pd As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True)>
    Private Shared Function StartDocPrinter(hPrinter As IntPtr, level As Integer, ByRef di As DOCINFOA) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="StartPagePrinter", SetLastError:=True, ExactSpelling:=True)>
    Private Shared Function StartPagePrinter(hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="WritePrinter", SetLastError:=True, ExactSpelling:=True)>
    Private Shared Function WritePrinter(hPrinter As IntPtr, pBytes As IntPtr, dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndPagePrinter", SetLastError:=True, ExactSpelling:=True)>
    Private Shared Function EndPagePrinter(hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="EndDocPrinter", SetLastError:=True, ExactSpelling:=True)>
    Private Shared Function EndDocPrinter(hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv", EntryPoint:="ClosePrinter", SetLastError:=True, ExactSpelling:=True)>
    Private Shared Function ClosePrinter(hPrinter As IntPtr) As Boolean
    End Function
    ' RawPrinterHelper.vb
    Public Shared Function SendBytesToPrinter(printerName As String, bytes As Byte()) As Boolean
        ' لو مفيش اسم، استخدم الطابعة الافتراضية
        If String.IsNullOrWhiteSpace(printerName) Then
            ' A new PrintDocument names the system default printer, so a null, empty or whitespace
            ' name falls back to it.
            Dim tmp As New PrintDocument()
            printerName = tmp.PrinterSettings.PrinterName
        End If

        Dim hPrinter As IntPtr = IntPtr.Zero
        ' The RAW data type has the spooler pass the bytes through unchanged. No output file is
        ' set, so the job goes to the printer.
        Dim di As New DOCINFOA() With {
            .pDocName = "RAW Command",
            .pDataType = "RAW"
        }

        Dim pUnmanagedBytes As IntPtr = IntPtr.Zero
        Dim written As Integer = 0

        ' Each step must succeed before the next one runs, and any failure returns False. Finally
        ' frees the buffer and closes the handle whenever they were set.
        Try
            If Not OpenPrinter(printerName, hPrinter, IntPtr.Zero) Then Return False
            If Not StartDocPrinter(hPrinter, 1, di) Then Return False
            If Not StartPagePrinter(hPrinter) Then Return False

            ' WritePrinter takes an unmanaged pointer, so the array is copied into CoTaskMem
            ' memory of the same length.
            pUnmanagedBytes = Marshal.AllocCoTaskMem(bytes.Length)
            Marshal.Copy(bytes, 0, pUnmanagedBytes, bytes.Length)
            If Not WritePrinter(hPrinter, pUnmanagedBytes, bytes.Length, written) Then Return False

            ' AndAlso runs EndDocPrinter only if EndPagePrinter succeeded.
            Return EndPagePrinter(hPrinter) AndAlso EndDocPrinter(hPrinter)
        Finally
            If pUnmanagedBytes <> IntPtr.Zero Then Marshal.FreeCoTaskMem(pUnmanagedBytes)
            If hPrinter <> IntPtr.Zero Then ClosePrinter(hPrinter)
        End Try
    End Function


    ' RawPrinterHelper
    Public Shared Sub CutPaper(Optional printerName As String = Nothing, Optional Partial2 As Boolean = True)
        ' لو مفيش اسم هنستخدم الافتراضي
        Dim feed As Byte() = {27, 100, 3}
        ' Partial2 picks one of two three-byte sequences that differ only in the last byte. The
        ' feed bytes go first, and both are sent in the same 3 + 3 = 6 byte job.
        Dim cutMode As Byte() = If(Partial2, New Byte() {29, 86, 1}, New Byte() {29, 86, 0})
        Dim combo As Byte() = New Byte(feed.Length + cutMode.Length - 1) {}
        Buffer.BlockCopy(feed, 0, combo, 0, feed.Length)
        Buffer.BlockCopy(cutMode, 0, combo, feed.Length, cutMode.Length)

        SendBytesToPrinter(printerName, combo)
    End Sub

End Class
