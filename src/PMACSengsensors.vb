Option Strict Off
Option Explicit On
Imports System
Imports System.IO.Ports
Imports ActiveXSP
Imports SPASCardLib

Imports BaySysGlobal

Partial Friend Class PMACSengsensor
	Inherits System.Windows.Forms.Form
	
	''---Default instance

	
    Private Sub PMACSengsensor_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub
	
End Class
