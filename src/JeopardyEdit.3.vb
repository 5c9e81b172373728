Option Strict Off
Option Explicit On 
Imports System
Imports System.IO.Path
Imports System.IO.File

Partial Public Class JeopardyEdit
	Inherits System.Windows.Forms.Form
End Class
