Imports ChartDirector

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Private WithEvents myProcess As New Process
	Private MyProcessIndicator As Short = 0
	Public MyProcessRunning As Boolean = False
	Dim PrintPageSettings As New System.Drawing.Printing.PageSettings
	''' <summary>
	''' Courier New is fixed-width, so printed report columns stay aligned.
	''' </summary>
	Dim PrintFont As New Font("Courier New", 10)

	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Clean up any resources being used.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(disposing As Boolean)
		' components stays Nothing when the designer adds no components.
		If disposing AndAlso (Not components Is Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

End Class
