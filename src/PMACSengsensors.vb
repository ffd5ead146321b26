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

    Public Shared Property DefInstance() As PMACSengsensor
        Get
            ' A closed form is disposed, so a stale copy is replaced with a fresh one rather than
            ' handed out.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PMACSengsensor()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As PMACSengsensor)
            ' Setting Nothing makes the next read build a new form.
            m_vb6FormDefInstance = value
        End Set
    End Property
	
    Private Sub PMACSengsensor_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub
	
End Class
