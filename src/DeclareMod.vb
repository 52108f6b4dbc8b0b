' Holds the state that the whole program shares and declares the functions it calls in one native
' DLL. The shared state is the current main screen mode, the designed client size, panel layout
' sizes, registry keys, project file name parts and theme numbers. The DLL functions are grouped
' by screen. Each ...WindowInitilize function takes native window handles as IntPtr. The mouse,
' scroll and key functions take only Int32 coordinates, button numbers and deltas, so form events
' can be passed straight through. Results come back either as return values or through ByRef
' parameters. The two sequential structures fix the memory layout that some of these calls expect.
Imports Microsoft.Win32
Imports System.Runtime.InteropServices


''' <summary>
''' Everything here is program-wide state plus declarations into AlreLioDll.Dll. A module's members
''' need no qualifier and exist once for the whole process.
''' </summary>
Module DeclareMod
'This module is used to keep all definitions public that will not change with the Form colours etal
    Public CurrentMainMode As MainModeEnum
    ''' <summary>
    ''' Based on Int32 and numbered implicitly, so Singer is 1 and TestWindow is 10. Inserting a
    ''' member in the middle renumbers every member after it, which matters wherever these values
    ''' are stored or compared as plain integers.
    ''' </summary>
    Public Enum MainModeEnum
        ''' <summary>
        ''' Because this is the zero value, an unassigned CurrentMainMode reads as Previous until a
        ''' screen mode is set.
        ''' </summary>
        Previous = 0        'this allows you to switch back to what you were doing
        Singer
        MagicSinger
        TracksEdit
        EditBeat
        SongBeats
        MyBeats
        SavedBeats
        BeatsLibrary
        IconMaker
        TestWindow
    End Enum


    '---------------------------------------------------------------------------------------------------------
    Public DesignedClientWidth As Int32      'This is used when first loading the app, it is set as the 'best' fit window size, screen sizes get normalised to this size for display
    ''' <summary>
    ''' Kept as a width and height pair of Int32, the same shape that SetDesignedClientSize takes.
    ''' </summary>
    Public DesignedClientHeight As Int32
    ''' <summary>
    ''' Format32bppArgb uses 4 bytes per pixel, so this 32×32 bitmap is 4096 bytes with a row stride
    ''' of 128 bytes if its bits are locked. The bitmap is created when the module is first used.
    ''' </summary>
    Public TopThemeBitmap As New Bitmap(32, 32, System.Drawing.Imaging.PixelFormat.Format32bppArgb)      'holds the top theme during load
    Public TopSingerPanelHeight As Int32 = 42       'Gets changed if ShowTimeUnits is true
    Public TopTrackPanelHeight As Int32 = 75        'Gets changed if ShowTimeUnits is true
    ''' <summary>
    ''' The remaining layout sizes are mutable module fields, so a change made by any form is seen
    ''' immediately by every other reader.
    ''' </summary>
    Public TopBeatEditPanelHeight As Int32 = 90
    Public BeatEditPanelHeight As Int32 = 400
    Public TrackMarginForTracks As Int32 = 250
    Public SingerMarginWidth As Int32 = 140
    Public SingerPlayScaleHeight As Int32 = 32
    '---------------------------------------------------------------------------------------------------------
    'registry values as required to be remebered

    'To Save and open files or name project
    Public AppFoldName As String
    ''' <summary>
    ''' A RegistryKey keeps its handle open until Close or Dispose is called. As module fields,
    ''' these keys can stay open for the life of the process.
    ''' </summary>
    Public AppRegRoot As RegistryKey    'This holds all the registry items internal to the program
    Public GeneralSettingReg As RegistryKey    'Holds the general app setting
    'to save screen Theme Type
    Public ProjectFileTitle As String
    ''' <summary>
    ''' The project name is kept as a title and a folder in two separate strings rather than as one
    ''' full path.
    ''' </summary>
    Public ProjectFileFolder As String

    'To Remember current screen theme , mainly colours and images
    Public CurrentThemeNo As Int32
    ''' <summary>
    ''' These four values line up with the four inputs of SetThemeImageNumber and with the ByRef
    ''' outputs of GetThemeImageNumber (other than its ThemeCount), so a theme can be read back and
    ''' set again unchanged.
    ''' </summary>
    Public CurrentThemeHue As Int32
    Public CurrentThemeColor As Int32
    Public CurrentThemeBright As Int32
    '---------------------------------------------------------------------------------------------------------
    'routines to pass data to functions in AlreLioDll.Dll

    Public Declare Function GetLicenseInfo Lib "AlreLioDll.Dll" (ByRef LicenseType As Int32) As Integer

    ''' <summary>
    ''' Takes no arguments and returns only an Int32 status.
    ''' </summary>
    Public Declare Function DllInitilize Lib "AlreLioDll.Dll" () As Int32

    Public Declare Function SetThemeImageNumber Lib "AlreLioDll.Dll" (ThemeNo As Int32, ThemeHue As Int32, ThemeColor As Int32, ThemeBright As Int32) As Int32

    ''' <summary>
    ''' Every parameter is ByRef, so all five values come back in one call. ThemeCount has no
    ''' matching module field here.
    ''' </summary>
    Public Declare Function GetThemeImageNumber Lib "AlreLioDll.Dll" (ByRef CurThemeNo As Int32, ByRef ThemeCount As Int32, ByRef ThemeHue As Int32,
                                        ByRef ThemeColor As Int32, ByRef ThemeBright As Int32) As Int32

    ''' <summary>
    ''' The width and height are passed by value as two Int32.
    ''' </summary>
    Public Declare Function SetDesignedClientSize Lib "AlreLioDll.Dll" (Width As Int32, Height As Int32) As Int32

    ''' <summary>
    ''' MySubRec is passed by value as a 16-byte sequential structure. BitMapPtr is a raw pointer to
    ''' pixel memory, so any locked bitmap bits must stay locked until the call returns. The image
    ''' size comes back through ImgWidth and ImgHeight.
    ''' </summary>
    Public Declare Function GetWindowThemeImageForThisPart Lib "AlreLioDll.Dll" (MySubRec As My_Rectangle,
                                                  BitMapPtr As IntPtr,
                                                  ByRef ImgWidth As Int32,
                                                  ByRef ImgHeight As Int32) As Integer

    ''' <summary>
    ''' Running and Progress come back ByRef while DoCancel goes in by value, so one call both reads
    ''' the status and can pass a cancel value.
    ''' </summary>
    Public Declare Function get_background_process_status Lib "AlreLioDll.Dll" (ByRef Running As Int32, ByRef Progress As Int32, DoCancel As Int32) As Integer

    ''' <summary>
    ''' Declare Unicode marshals the string as UTF-16. Declares without it default to Ansi. The
    ''' length travels as a separate Int32.
    ''' </summary>
    Public Declare Unicode Function SetUserEmail Lib "AlreLioDll.Dll" (ByRef UserEmail As String, Length As Int32) As Integer

    Public Declare Unicode Function SendUserEmail Lib "AlreLioDll.Dll" (ByRef UserEmail As String, Length As Int32) As Integer

    Public Declare Function CheckValidity Lib "AlreLioDll.Dll" () As Int32

    '-----------------------------------------------------------------
    'Now File security checks in Dll
    Public Declare Function NewProjectCreate Lib "AlreLioDll.Dll" () As Int32

    ''' <summary>
    ''' Declared Unicode so that file names with characters outside the ANSI code page reach the DLL
    ''' unchanged.
    ''' </summary>
    Public Declare Unicode Function SaveProject Lib "AlreLioDll.Dll" (ByRef PrjFileNm As String) As Int32

    'PrjFileNm must be single file name including the .fms
    Public Declare Unicode Function OpenProject Lib "AlreLioDll.Dll" (ByRef PrjFileNm As String) As Int32

    ''' <summary>
    ''' Another CheckEditedStatus with one Int32 parameter is declared near the end of the module.
    ''' VB picks between the two by the number of arguments given.
    ''' </summary>
    Public Declare Function CheckEditedStatus Lib "AlreLioDll.Dll" () As Int32
    '----------------------------------------------------------------
    'Singer Areas
    Public Declare Unicode Function LoadWaveFileToSingerSource Lib "AlreLioDll.Dll" (ByRef WavFile As String) As Int32

    ''' <summary>
    ''' The file name goes as UTF-16 and TrackMode as a plain Int32.
    ''' </summary>
    Public Declare Unicode Function SaveSingerTrackOutputWav Lib "AlreLioDll.Dll" (ByRef WavFile As String, TrackMode As Int32) As Int32

    Public Declare Function SaveSingerTrackOutputWavComplete Lib "AlreLioDll.Dll" () As Int32     'This resets once savedd

    '---------------------------------------------------------------------------------------
    'Singer Windows
    Public Declare Function SingerWindowInitilize Lib "AlreLioDll.Dll" (TrkDispHnd As IntPtr, MrgnDispHnd As IntPtr, ScalDispHnd As IntPtr) As Int32
    ''' <summary>
    ''' Resize and unload take no arguments.
    ''' </summary>
    Public Declare Function SingerWindowResize Lib "AlreLioDll.Dll" () As Int32
    Public Declare Function SingerWindowUnload Lib "AlreLioDll.Dll" () As Int32
    ''' <summary>
    ''' Takes no arguments, unlike LoadWaveFileToSingerSource, which takes the file name.
    ''' </summary>
    Public Declare Function LoadWaveFileToSingerSourceContinue Lib "AlreLioDll.Dll" () As Int32
    '--------------------------------------------------------------------------------------------------
    'Draw Routines
    Public Declare Function SingerTracksRedraw Lib "AlreLioDll.Dll" () As Int32

    '----------------------------------------------------------------------------------------------
    'Singer Mouse Routines

    Public Declare Function SingerTracksMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    ''' <summary>
    ''' Every mouse-button routine takes the same triple of x, y and button number as Int32.
    ''' </summary>
    Public Declare Function SingerTracksMouseUp Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SingerTracksMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    ''' <summary>
    ''' Scroll routines put Delta first, before the position.
    ''' </summary>
    Public Declare Function SingerTracksMouseScroll Lib "AlreLioDll.Dll" (Delta As Int32, x As Int32, y As Int32) As Int32

    ''' <summary>
    ''' Seven ByRef outputs, six Int32 and one Single, all filled by the one call.
    ''' </summary>
    Public Declare Function GetSingerTrackMousePosition Lib "AlreLioDll.Dll" (ByRef DisplayType As Int32, ByRef DisplayBarNo As Int32, ByRef DisplayBeatNo As Int32, ByRef DisplayBeatDivNo As Int32,
                                                       ByRef DisplaySecNo As Int32, ByRef DisplayFrameNo As Int32, ByRef DisplaySecVal As Single) As Integer

    ''' <summary>
    ''' Thirteen ByRef outputs in one call: DisplayType, then six start values ending in a Single,
    ''' then six end values ending in a Single.
    ''' </summary>
    Public Declare Function GetSingerPlayPosition Lib "AlreLioDll.Dll" (ByRef DisplayType As Int32, ByRef StartBarNo As Int32, ByRef StartBeatNo As Int32, ByRef StartBeatDivNo As Int32,
                                                       ByRef StartSecNo As Int32, ByRef StartFrameNo As Int32, ByRef StartSecVal As Single,
                                                       ByRef EndBarNo As Int32, ByRef EndBeatNo As Int32, ByRef EndBeatDivNo As Int32,
                                                       ByRef EndSecNo As Int32, ByRef EndFrameNo As Int32, ByRef EndSecVal As Single) As Integer

    '--------------------------------------------------------------------------------------------
    'Play Mouse Routines

    Public Declare Function SingerBackButtonPressed Lib "AlreLioDll.Dll" () As Int32

    Public Declare Function SingerPlayMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SingerPlayMouseUp Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SingerPlayMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    Public Declare Function SingerPlayMouseLeave Lib "AlreLioDll.Dll" () As Int32

    '-----------------------------------------------------------------------------------------------------------
    'Margin Routines

    Public Declare Function SingerMarginMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SingerMarginMouseUp Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SingerMarginMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    Public Declare Function SingerMarginMouseScroll Lib "AlreLioDll.Dll" (Delta As Int32, x As Int32, y As Int32) As Int32

    Public Declare Function SingerMarginMouseLeave Lib "AlreLioDll.Dll" () As Int32


    'WhichVal = 0 Tempo % adjust
    '           1 Metronone type MetroQuaver
    '           2 Metronone pitch above
    Public Declare Function SingerMarginGetCurrentIntValue Lib "AlreLioDll.Dll" (WhichVal As Int32) As Int32

    '--------------------------------------------------------------------
    'Keyboard Routines

    Public Declare Function SingerTrackRepaint Lib "AlreLioDll.Dll" () As Int32

    ''' <summary>
    ''' The key arrives as a bare Int32 number.
    ''' </summary>
    Public Declare Function SingerKeyboardKeyDown Lib "AlreLioDll.Dll" (KeyNum As Int32) As Int32

    '----------------------------------------------------------------------------
    'Icon Commands
    Public Declare Function SingerIconCommands Lib "AlreLioDll.Dll" (CommandNum As Int32, Param1 As Int32) As Int32

    '----------------------------------------------------------------------------------
    'Tracks Edit interface routines

    Public Declare Function TracksWindowInitilize Lib "AlreLioDll.Dll" (TrkDispHnd As IntPtr, MrgnDispHnd As IntPtr, StatusDispHnd As IntPtr, WindowHnd As IntPtr) As Int32

    ''' <summary>
    ''' Like the other resize calls, it passes no size, only a signal.
    ''' </summary>
    Public Declare Function TracksWindowResize Lib "AlreLioDll.Dll" () As Int32

    'called when screen loaded to put the cast lines lines into the Tracks box at bottom of screen
    Public Declare Function TracksWindowSimpleRefresh Lib "AlreLioDll.Dll" () As Int32

    '------------------------
    'Tracks Display area
    Public Declare Function TracksDisplayMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    ''' <summary>
    ''' Follows the same x, y, button pattern as the singer routines.
    ''' </summary>
    Public Declare Function TracksDisplayMouseUp Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function TracksDisplayMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    Public Declare Function TracksDisplayMouseScroll Lib "AlreLioDll.Dll" (Delta As Int32, x As Int32, y As Int32) As Int32


    '--------------------
    'Margin for Trackes Edit

    Public Declare Function MarginTracksMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function MarginTracksMouseUp Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function MarginTracksMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    ''' <summary>
    ''' Delta comes before the coordinates here too.
    ''' </summary>
    Public Declare Function MarginTracksMouseScroll Lib "AlreLioDll.Dll" (Delta As Int32, x As Int32, y As Int32) As Int32

    '----------------------------------------------------------------------------------
    'Beats Edit Windows and mouse routines
    '---------------------
    'Display Windows

    Public Declare Function BeatsEditWindowInitilize Lib "AlreLioDll.Dll" (TrkDispHnd As IntPtr, MrgnDispHnd As IntPtr) As Int32

    ''' <summary>
    ''' Takes no size, only a signal.
    ''' </summary>
    Public Declare Function BeatsEditWindowResize Lib "AlreLioDll.Dll" () As Int32

    ''' <summary>
    ''' These two declarations take only mouse-down and move; no mouse-up or scroll routine is
    ''' declared for them.
    ''' </summary>
    Public Declare Function SongBeatsMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function SongBeatsMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    Public Declare Function BeatEditMouseDown Lib "AlreLioDll.Dll" (x As Int32, y As Int32, BtnNo As Int32) As Int32

    Public Declare Function BeatEditMouseMove Lib "AlreLioDll.Dll" (x As Int32, y As Int32) As Int32

    '--------------------
    'Test for development DFT functions
    Public Declare Function TestDftFunction Lib "AlreLioDll.Dll" () As Int32

    '----------------------------------------------------------------------------------
    'Server Functions for validitor and recorders


    Public Declare Function SendCurrentBeatToWeb Lib "AlreLioDll.Dll" (<MarshalAs(UnmanagedType.LPStr)> ByRef RetTxt As String) As Int32

    ''' <summary>
    ''' LPStr marshals these strings as single-byte ANSI text. The received length comes back ByRef
    ''' beside the received text.
    ''' </summary>
    Public Declare Function GetServerResponce Lib "AlreLioDll.Dll" (<MarshalAs(UnmanagedType.LPStr)> ByRef SendData As String, SendLength As Int32, <MarshalAs(UnmanagedType.LPStr)> ByRef ReceiveData As String, ByRef ReceiveLength As Int32) As Int32

    ''' <summary>
    ''' Same shape as the function after it: an input string, an output string and the output length
    ''' returned by reference.
    ''' </summary>
    Public Declare Function OpenEncText Lib "AlreLioDll.Dll" (<MarshalAs(UnmanagedType.LPStr)> ByRef InputTx As String, <MarshalAs(UnmanagedType.LPStr)> ByRef OutTx As String, ByRef OutLen As Int32) As Int32

    Public Declare Function CloseEncText Lib "AlreLioDll.Dll" (<MarshalAs(UnmanagedType.LPStr)> ByRef InputTx As String, <MarshalAs(UnmanagedType.LPStr)> ByRef OutTx As String, ByRef OutLen As Int32) As Int32

    '----------------------------------------------------------------------------------
    'Create color palette in dll
    Public Declare Function CreateColorPalette Lib "AlreLioDll.Dll" (BitMapPtr As IntPtr, width As Int32, height As Int32, ColWd As Int32, RowHt As Int32, Angle As Int32) As Int32

    ''' <summary>
    ''' Takes the same pointer and size as CreateColorPalette, but with no RowHt or Angle.
    ''' </summary>
    Public Declare Function CreateColorPaletteAnglePic Lib "AlreLioDll.Dll" (BitMapPtr As IntPtr, width As Int32, height As Int32, ColWd As Int32) As Int32

    '------------------------------------------------------------------------------------------------
    'Icon Creator functions

    Public Declare Function SendImageToPalette Lib "AlreLioDll.Dll" (BitMapPtr As IntPtr, width As Int32, height As Int32, TypeNo As Int32, ImgNo As Int32) As Int32

    ''' <summary>
    ''' Color1 and Color2 go by value as 4-byte My_RGBA structures, after the pointer, size and
    ''' three Int32 selectors.
    ''' </summary>
    Public Declare Function CreateIconFromPalette Lib "AlreLioDll.Dll" (BitMapPtr As IntPtr, width As Int32, height As Int32, ShapeNo As Int32,
                                          TextureNo As Int32, ColorShapeNo As Int32, Color1 As My_RGBA, Color2 As My_RGBA) As Int32

    ''' <summary>
    ''' Sequential layout keeps the bytes in memory as red, green, blue, alpha: 4 bytes with red
    ''' first.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure My_RGBA
        ''' <summary>
        ''' Fill these fields by name. Casting a Color.ToArgb Int32 into this structure would lay
        ''' the bytes out as blue, green, red, alpha on little-endian memory instead.
        ''' </summary>
        Dim red As Byte
        Dim green As Byte
        Dim blue As Byte
        Dim alpha As Byte
    End Structure

    ''' <summary>
    ''' Sequential layout keeps four Int32 values in the order left, top, width, height, for 16
    ''' bytes in total. The third field is a width, not a right edge.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure My_Rectangle
        Dim left As Int32
        Dim top As Int32
        Dim width As Int32
        Dim height As Int32
    End Structure

    '------------------------------------------------------------------------------------------
    'Song Beats Tempo control
    Public Declare Function AddMagicSongsterSet Lib "AlreLioDll.Dll" () As Int32

    ''' <summary>
    ''' Set and get use a Single, matching the Single of TempoPerValue below, which starts at 100.
    ''' </summary>
    Public Declare Function SetTempo Lib "AlreLioDll.Dll" (TempoPer As Single) As Int32

    Public Declare Function GetTempo Lib "AlreLioDll.Dll" (ByRef TempoPer As Single) As Int32

    ''' <summary>
    ''' Six key values passed as three pairs.
    ''' </summary>
    Public Declare Function SetMetronomeKeys Lib "AlreLioDll.Dll" (KeyF1 As Int32, KeyF2 As Int32, KeyB1 As Int32, KeyB2 As Int32, KeyN1 As Int32, KeyN2 As Int32) As Int32

    '----------------------------------------------------------
    'Metronome set
    Public Declare Function SetMetronomePlayMode Lib "AlreLioDll.Dll" (NewMode As Int32) As Int32

    ''' <summary>
    ''' The on state is passed as an Int32 and returned the same way by GetMetronomeOn.
    ''' </summary>
    Public Declare Function SetMetronomeOn Lib "AlreLioDll.Dll" (IsOn As Int32) As Int32

    Public Declare Function GetMetronomeOn Lib "AlreLioDll.Dll" () As Int32

    ''' <summary>
    ''' Follows the same Int32 on/off pattern as SetMetronomeOn and GetMetronomeOn.
    ''' </summary>
    Public Declare Function SetMetronomeNotesOn Lib "AlreLioDll.Dll" (IsOn As Int32) As Int32

    Public Declare Function GetMetronomeNotesOn Lib "AlreLioDll.Dll" () As Int32

    '----------------------------------------------------------
    Public Declare Function CheckEditedStatus Lib "AlreLioDll.Dll" (Status As Int32) As Int32

    Public TempoPerValue As Single = 100
    ''' <summary>
    ''' VB array bounds are upper bounds, so (2, 1) gives 3×2 = 6 elements.
    ''' </summary>
    Public MetronomePositions(2, 1) As Int32
    ''' <summary>
    ''' Eight values stepping from 100 down to 50 in seven nearly even steps. Each is 100 − k·100/14
    ''' rounded; for example k = 4 gives 71.43, which rounds to 71, so most steps are 7 and one is
    ''' 8.
    ''' </summary>
    Public MetronomeVariablesTopNo() As Int32 = {100, 93, 86, 79, 71, 64, 57, 50}
    ''' <summary>
    ''' Bounds (7, 3) give 8×4 = 32 elements. The 8 rows match the eight entries of
    ''' MetronomeVariablesTopNo.
    ''' </summary>
    Public MetronomeVariablesBotNo(7, 3) As Int32

End Module
