/* Stands in for the Windows print spooler's raw printing (winspool.Drv), which these machines lack:
 * the seven functions src/RawPrinterHelper.vb imports, under its entry-point names, each doing the
 * work on CUPS through libcups. A document is one raw CUPS job on the printer opened, so the bytes
 * reach the printer without any filter, as RAW data reaches it through the spooler.
 * Built as libwinspool.Drv.so beside CashManager.exe (src/CashManager.vbproj), where Mono finds it. */
#include <cups/cups.h>
#include <stdlib.h>
#include <string.h>

typedef int BOOL; /* the 4-byte BOOL a VB Boolean return is marshalled from */

/* DOC_INFO_1, read at level 1 */
typedef struct {
    char *pDocName;
    char *pOutputFile;
    char *pDatatype;
} DOC_INFO_1;

/* What a printer handle points at */
typedef struct {
    http_t *http; /* this handle's own connection to the CUPS scheduler */
    char *name;   /* the CUPS printer */
    int job;      /* the CUPS job of the open document, 0 when none is open */
} PRINTER;

/* A null or empty name opens the CUPS default printer; a printer CUPS doesn't know opens nothing. */
BOOL OpenPrinterA(const char *pPrinterName, void **phPrinter, void *pDefault)
{
    http_t *http = httpConnect2(cupsServer(), ippPort(), NULL, AF_UNSPEC, cupsEncryption(), 1, 30000, NULL);
    if (http == NULL) return 0;
    cups_dest_t *dest = cupsGetNamedDest(http, pPrinterName != NULL && *pPrinterName ? pPrinterName : NULL, NULL);
    if (dest == NULL) {
        httpClose(http);
        return 0;
    }
    PRINTER *printer = calloc(1, sizeof *printer);
    printer->http = http;
    printer->name = strdup(dest->name);
    cupsFreeDests(1, dest);
    *phPrinter = printer;
    return 1;
}

/* Starts a raw CUPS job named after the document and returns its id (0 when CUPS refuses it). */
BOOL StartDocPrinterA(void *hPrinter, int Level, DOC_INFO_1 *pDocInfo)
{
    PRINTER *printer = hPrinter;
    int job = cupsCreateJob(printer->http, printer->name, pDocInfo->pDocName, 0, NULL);
    if (job == 0) return 0;
    if (cupsStartDocument(printer->http, printer->name, job, pDocInfo->pDocName, CUPS_FORMAT_RAW, 1) != HTTP_STATUS_CONTINUE) {
        cupsCancelJob2(printer->http, printer->name, job, 0);
        return 0;
    }
    printer->job = job;
    return job;
}

/* A raw job has no pages of its own: a page only needs an open document. */
BOOL StartPagePrinter(void *hPrinter)
{
    return ((PRINTER *)hPrinter)->job != 0;
}

BOOL EndPagePrinter(void *hPrinter)
{
    return ((PRINTER *)hPrinter)->job != 0;
}

/* Sends the bytes into the open job and reports how many were written. */
BOOL WritePrinter(void *hPrinter, const void *pBuf, int cbBuf, int *pcWritten)
{
    PRINTER *printer = hPrinter;
    *pcWritten = 0;
    if (printer->job == 0) return 0;
    if (cupsWriteRequestData(printer->http, pBuf, (size_t)cbBuf) != HTTP_STATUS_CONTINUE) return 0;
    *pcWritten = cbBuf;
    return 1;
}

/* Ends the document: CUPS queues the job for the printer. */
BOOL EndDocPrinter(void *hPrinter)
{
    PRINTER *printer = hPrinter;
    if (printer->job == 0) return 0;
    printer->job = 0;
    return cupsFinishDocument(printer->http, printer->name) <= IPP_STATUS_OK_EVENTS_COMPLETE;
}

BOOL ClosePrinter(void *hPrinter)
{
    PRINTER *printer = hPrinter;
    httpClose(printer->http);
    free(printer->name);
    free(printer);
    return 1;
}
