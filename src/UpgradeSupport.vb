Option Strict Off
Option Explicit On
Imports VBA

''' <summary>
''' Both instances are created once, on the module's first use, and shared by all code in this
''' assembly.
''' </summary>
Friend Module UpgradeSupport
	#Region "Definst instances"
	''' <summary>
	''' Retains globally accessible VBA.Global type for Global object COM and type compatibility
	''' </summary>
	Friend VBAGlobal_definst As VBA.Global = New VBA.GlobalClass()
	''' <summary>
	''' Retains globally accessible Autodesk.AutoCAD.Interop.AcadApplication type for AcadApplication object COM and type compatibility
	''' </summary>
	Friend AutoCADAcadApplication_definst As Autodesk.AutoCAD.Interop.AcadApplication = New Autodesk.AutoCAD.Interop.AcadApplicationClass()
	#End Region
End Module
