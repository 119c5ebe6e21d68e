''' <summary>
''' The modes that a display device offers, read with user32's EnumDisplaySettings for mode 0, 1,
''' 2, … until it answers false. Each list keeps the device's order and holds each value once.
''' </summary>
Public Class ClassDisplay

    ''' <summary>
    ''' One entry of a list: "1024x768 32bpp" in ScreenResolutions, "1024" in ScreenWidth, "768" in
    ''' ScreenHeight.
    ''' </summary>
    Public Class DisplayValue
        Public Total As String
    End Class

    ''' <summary>
    ''' The layout must match the native ANSI DEVMODE field for field, with both names as fixed
    ''' 32-character strings, or every field after a mismatch reads the wrong bytes.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Private Structure DEVMODE
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmDeviceName As String
        Public dmSpecVersion As Short
        Public dmDriverVersion As Short
        Public dmSize As Short
        Public dmDriverExtra As Short
        Public dmFields As Integer
        Public dmPositionX As Integer
        Public dmPositionY As Integer
        Public dmDisplayOrientation As Integer
        Public dmDisplayFixedOutput As Integer
        Public dmColor As Short
        Public dmDuplex As Short
        Public dmYResolution As Short
        Public dmTTOption As Short
        Public dmCollate As Short
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmFormName As String
        Public dmLogPixels As Short
        Public dmBitsPerPel As Integer
        Public dmPelsWidth As Integer
        Public dmPelsHeight As Integer
        Public dmDisplayFlags As Integer
        Public dmDisplayFrequency As Integer
        Public dmICMMethod As Integer
        Public dmICMIntent As Integer
        Public dmMediaType As Integer
        Public dmDitherType As Integer
        Public dmReserved1 As Integer
        Public dmReserved2 As Integer
        Public dmPanningWidth As Integer
        Public dmPanningHeight As Integer
    End Structure

    <DllImport("user32.dll", EntryPoint:="EnumDisplaySettingsA", CharSet:=CharSet.Ansi)>
    Private Shared Function EnumDisplaySettings(deviceName As String, modeNum As Integer, ByRef devMode As DEVMODE) As Boolean
    End Function

    ''' <summary>
    ''' Holds every mode the API returned, in enumeration order, so GetFrequencies can filter them
    ''' after the constructor ends.
    ''' </summary>
    Private ReadOnly modes As New List(Of DEVMODE)

    Public ReadOnly Property ScreenResolutions As List(Of DisplayValue)
    Public ReadOnly Property ScreenWidth As List(Of DisplayValue)
    Public ReadOnly Property ScreenHeight As List(Of DisplayValue)

    Public Sub New(deviceName As String)
        Dim mode As New DEVMODE
        ' dmSize tells the API the size of the structure passed in; the same variable is reused
        ' for every call.
        mode.dmSize = CShort(Marshal.SizeOf(GetType(DEVMODE)))
        Dim modeNum As Integer = 0
        ' Mode numbers count up from 0 and the loop stops at the first False, so a device the API
        ' rejects leaves all three lists and every GetFrequencies result empty.
        While EnumDisplaySettings(deviceName, modeNum, mode)
            ' DEVMODE is a structure, so Add stores a copy that the next call does not overwrite.
            modes.Add(mode)
            modeNum += 1
        End While
        ' For example, width 1024, height 768 and 32 bits per pixel give "1024x768 32bpp"; modes
        ' that differ only in refresh rate give the same text and collapse into one entry.
        ScreenResolutions = Distinct(modes.Select(Function(m) m.dmPelsWidth & "x" & m.dmPelsHeight & " " & m.dmBitsPerPel & "bpp"))
        ScreenWidth = Distinct(modes.Select(Function(m) m.dmPelsWidth.ToString()))
        ScreenHeight = Distinct(modes.Select(Function(m) m.dmPelsHeight.ToString()))
    End Sub

    Private Shared Function Distinct(texts As IEnumerable(Of String)) As List(Of DisplayValue)
        ' Enumerable.Distinct keeps the first occurrence of each text, so the device's order
        ' survives.
        Return texts.Distinct().Select(Function(t) New DisplayValue With {.Total = t}).ToList()
    End Function

    ''' <summary>
    ''' The refresh rates the device lists for one mode, each once; empty when it lists none.
    ''' </summary>
    Public Function GetFrequencies(width As Integer, height As Integer, bpp As Integer) As List(Of Integer)
        ' For example, 1024x768 32bpp modes listed at 60, 75 and 60 Hz give {60, 75}; a
        ' combination that is not listed gives an empty list.
        Return modes.Where(Function(m) m.dmPelsWidth = width AndAlso m.dmPelsHeight = height AndAlso m.dmBitsPerPel = bpp) _
            .Select(Function(m) m.dmDisplayFrequency).Distinct().ToList()
    End Function
End Class
