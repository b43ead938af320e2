/* Stand-in for the TWAIN32d.DLL scanner driver (a device): built as a file named exactly
   TWAIN32d.DLL, which Mono loads from the program's folder or LD_LIBRARY_PATH. The page on the
   glass is the picture file named by the environment variable TWAIN_PAGE. Only what frmScanner
   calls. */
#include <stdio.h>
#include <stdlib.h>

/* A source is always chosen. */
int TWAIN_SelectImageSource(int hwndApp)
{
    (void)hwndApp;
    return 1;
}

/* "Scans" the page to bmpFileName by copying it: 0 on success; -1, with nothing written, when
   there is no page or it cannot be read. */
short TWAIN_AcquireToFilename(int hwndApp, const char *bmpFileName)
{
    const char *page = getenv("TWAIN_PAGE");
    FILE *in, *out;
    char *data;
    long size;
    int ok;
    (void)hwndApp;
    if (page == NULL || bmpFileName == NULL || (in = fopen(page, "rb")) == NULL)
        return -1;
    if (fseek(in, 0, SEEK_END) != 0 || (size = ftell(in)) <= 0 || fseek(in, 0, SEEK_SET) != 0
        || (data = malloc(size)) == NULL) {
        fclose(in);
        return -1;
    }
    if (fread(data, 1, size, in) != (size_t)size) {
        fclose(in);
        free(data);
        return -1;
    }
    fclose(in);
    out = fopen(bmpFileName, "wb");
    ok = out != NULL && fwrite(data, 1, size, out) == (size_t)size;
    if (out != NULL && fclose(out) != 0)
        ok = 0;
    free(data);
    return ok ? 0 : -1;
}
