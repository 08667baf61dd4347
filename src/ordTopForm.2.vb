' Declares text box controls as fields of the ordTopForm window, each marked WithEvents so that
' any method with a Handles clause naming the field receives that box's events.
Imports C1.Win.C1Spell
Imports System.Security.Principal
Imports Microsoft.Win32
Imports EaseCommonClasses
Imports System.Drawing.Printing
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Windows.Forms.Form


Partial Public Class ordTopForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Friend makes these boxes reachable from any code in the same assembly. Each field stays
    ''' Nothing until a TextBox is assigned, so reading one earlier raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves its Handles-bound handlers from the old
    ''' box to the new one, so a box replaced at run time keeps its events.
    ''' </summary>
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
#End Region

End Class
