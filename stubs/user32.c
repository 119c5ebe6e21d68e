/* Stand-in for user32.dll's EnumDisplaySettingsA, which ClassDisplay calls: there is no
   Windows display device here, so it answers for any device name from one monitor's fixed
   table of modes, in order, and returns 0 past its end. Its DEVMODE is the ANSI layout that
   ClassDisplay declares. Build: gcc -shared -fPIC -o stubs/libuser32.so stubs/user32.c */
typedef struct {
    char dmDeviceName[32];
    short dmSpecVersion, dmDriverVersion, dmSize, dmDriverExtra;
    int dmFields, dmPositionX, dmPositionY, dmDisplayOrientation, dmDisplayFixedOutput;
    short dmColor, dmDuplex, dmYResolution, dmTTOption, dmCollate;
    char dmFormName[32];
    short dmLogPixels;
    int dmBitsPerPel, dmPelsWidth, dmPelsHeight, dmDisplayFlags, dmDisplayFrequency;
    int dmICMMethod, dmICMIntent, dmMediaType, dmDitherType, dmReserved1, dmReserved2;
    int dmPanningWidth, dmPanningHeight;
} DEVMODEA;

static const int modes[][4] = { /* width, height, bits per pixel, Hz */
    {800, 600, 16, 60}, {800, 600, 32, 60}, {1024, 768, 16, 60}, {1024, 768, 32, 60},
    {1024, 768, 32, 75}, {1024, 768, 32, 144}, {1280, 1024, 32, 60}, {1280, 1024, 32, 75},
    {1920, 1080, 32, 60}, {1920, 1080, 32, 144},
};

int EnumDisplaySettingsA(const char *deviceName, unsigned int modeNum, DEVMODEA *devMode)
{
    (void)deviceName;
    if (modeNum >= sizeof modes / sizeof modes[0])
        return 0;
    devMode->dmPelsWidth = modes[modeNum][0];
    devMode->dmPelsHeight = modes[modeNum][1];
    devMode->dmBitsPerPel = modes[modeNum][2];
    devMode->dmDisplayFrequency = modes[modeNum][3];
    return 1;
}
