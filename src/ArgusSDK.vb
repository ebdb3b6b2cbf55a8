Imports Microsoft.VisualBasic

''' <summary>
''' Each entry point binds to Argus.dll through its Alias, and the DLL is only loaded when one of
''' them is first called, so a missing or mismatched export raises an exception at that call rather
''' than at startup. Friend keeps these declarations inside this assembly.
''' </summary>
Friend Module ArgusSDK
	
	''' <summary>
	''' Field order sets the layout the engine reads: four Singles, 16 bytes, passed by reference to
	''' icnArgusAddUserAnnot.
	''' </summary>
	Structure IPRect
		''' <summary>
		''' The fields run top, left, bottom, right; putting left first, as many rectangle types do,
		''' would shift every coordinate the engine reads.
		''' </summary>
		Dim top As Single
		Dim left_Renamed As Single
		Dim bottom As Single
		Dim right_Renamed As Single
	End Structure
	
	''' <summary>
	''' The caller must keep these delegates referenced while the engine may still call them, or the
	''' garbage collector can free them.
	''' </summary>
	Public Delegate Sub ICNProgMsg(ByVal level As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal text As String)
	Public Delegate Sub ICNProgGauge(ByVal percent As Integer)
	Public Delegate Function ICNProgCancel() As Integer
	''' <summary>
	''' A ByRef LPStr parameter passes the address of a pointer to an ANSI copy of the string, and
	''' whatever the engine leaves there is copied back into message after the call.
	''' </summary>
	Public Declare Function icnArgusGetVersion Lib "Argus.dll" Alias "_icnArgusGetVersionVB@4" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef message As String) As Short
	
	''' <summary>
	''' The Integer returned is the value later passed as vargus or va to the other icnArgus
	''' functions and to icnArgusDestroy.
	''' </summary>
	Public Declare Function icnArgusCreate Lib "Argus.dll" Alias "_icnArgusCreateVB@0" () As Integer
	Public Declare Function icnArgusLoadConfig Lib "Argus.dll" Alias "_icnArgusLoadConfigsVB@8" (ByVal vargus As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef filename As String) As Short
	Public Declare Sub icnArgusSetProgress Lib "Argus.dll" Alias "_icnArgusSetProgressVB@16" (ByVal va As Integer, ByVal messageCallback As ICNProgMsg, ByVal gaugeCallback As ICNProgGauge, ByVal cancelCallback As ICNProgCancel)
	Public Declare Function icnArgusExtract Lib "Argus.dll" Alias "_icnArgusExtractVB@16" (ByVal va As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef filename As String, ByVal startPage As Integer, ByVal endPage As Integer) As Short
	Public Declare Sub icnArgusDestroy Lib "Argus.dll" Alias "_icnArgusDestroyVB@4" (ByVal va As Integer)
	
	''' <summary>
	''' With no MarshalAs, a Declare statement without Ansi, Unicode or Auto marshals rangeStr as an
	''' ANSI string by default.
	''' </summary>
	Public Declare Function icnArgusAddUserAnnot Lib "Argus.dll" Alias "_icnArgusAddUserAnnotVB@16" (ByVal va As Integer, ByVal annotType As Byte, ByRef rangeStr As String, ByRef bbox As IPRect) As Short
	Public Declare Function icnArgusValueAdd Lib "Argus.dll" Alias "_icnArgusValueAddVB@12" (ByVal va As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef key As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef value As String) As Short
	Public Declare Function icnArgusDocCreate Lib "Argus.dll" Alias "_icnArgusDocCreateVB@8" (ByVal va As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef filename As String) As Integer
	Public Declare Function icnArgusDocAnalyse Lib "Argus.dll" Alias "_icnArgusDocAnalyseVB@16" (ByVal va As Integer, ByVal doc As Integer, ByVal startPage As Integer, ByVal endPage As Integer) As Short
	Public Declare Function icnArgusDocGetText Lib "Argus.dll" Alias "_icnArgusDocGetiTextVB@12" (ByVal va As Integer, ByVal doc As Integer, ByVal pageNum As Integer) As String
	
	''' <summary>
	''' The count comes back as a Short, so it can be at most 32767.
	''' </summary>
	Public Declare Function icnDocGetPageCount Lib "Argus.dll" Alias "_icnDocGetPageCountVB@4" (ByVal doc As Integer) As Short
	Public Declare Sub icnDocDestroy Lib "Argus.dll" Alias "_icnDocDestroyVB@4" (ByVal doc As Integer)
	Public Declare Sub icnDestroyText Lib "Argus.dll" Alias "_icnDestroyTextVB@4" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef text As String)
	Public Declare Function icnErrorGetText Lib "Argus.dll" Alias "_icnErrorGetTextVB@8" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef errorText As String, ByVal buffLen As Integer) As Short
	Public Declare Function icnErrorGetStdText Lib "Argus.dll" Alias "_icnErrorGetStdTextVB@8" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef errorText As String, ByVal buffLen As Integer) As Short
	''' <summary>
	''' The export name differs from the declared name; only the alias is looked up.
	''' </summary>
	Public Declare Function icnErrorGetCode Lib "Argus.dll" Alias "_icnArgusGetCodeVB@0" () As Short
	Public Declare Sub ipSetUserPassword Lib "Argus.dll" Alias "_ipSetUserPasswordVB@4" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByRef password As String)
	Private Const kMaxVersion As Short = 100
	
	''' <summary>
	''' These codes are Private, so only members of this module can name them, and each value fits
	''' the Byte annotType that icnArgusAddUserAnnot takes.
	''' </summary>
	Private Const kTableUserAnnot As Short = 1
	Private Const kImageUserAnnot As Short = 2
	Private Const kCropUserAnnot As Short = 3
End Module
