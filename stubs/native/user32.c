/* Stand-in for Windows' user32.dll (Windows itself is the host): built as libuser32.so so that
   Mono finds it for "user32.dll". Only what BriroRa.Button calls. */
#define SPI_GETKEYBOARDCUES 4106

/* For SPI_GETKEYBOARDCUES the answer is that keyboard underlines are shown. */
int SystemParametersInfo(int uAction, int uParam, int *pvParam, int fWinIni)
{
    if (uAction != SPI_GETKEYBOARDCUES || pvParam == 0)
        return 0;
    *pvParam = 1;
    return 1;
}
