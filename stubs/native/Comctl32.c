/* Stand-in for Windows' Comctl32.dll (Windows itself is the host): built as libComctl32.so so
   that Mono finds it for "Comctl32.dll". Only what BriroRa.Button calls. */
typedef struct {
    int cbSize;
    int dwMajorVersion;
    int dwMinorVersion;
    int dwBuildNumber;
    int dwPlatformID;
} DLLVERSIONINFO;

/* Version 5.82: common controls without visual styles, so buttons use the base painting. */
int DllGetVersion(DLLVERSIONINFO *pdvi)
{
    pdvi->dwMajorVersion = 5;
    pdvi->dwMinorVersion = 82;
    pdvi->dwBuildNumber = 0;
    pdvi->dwPlatformID = 2; /* DLLVER_PLATFORM_NT */
    return 0;
}
