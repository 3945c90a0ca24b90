Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class TolmatchNS
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' These fields are WithEvents, so any method with a Handles clause naming one of them is
	''' attached to that item's events. Assigning another MenuItem to a field moves those handlers
	''' to the new instance, and assigning Nothing detaches them. Friend access lets any code in the
	''' same assembly reach these items, not just this form.
	''' </summary>
	Friend WithEvents MenuItem114 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem115 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem116 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem117 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem118 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem119 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem121 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem122 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem123 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem124 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem125 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem126 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem127 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem128 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem129 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem130 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem131 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem132 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem133 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem134 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem135 As System.Windows.Forms.MenuItem
	''' <summary>
	''' The click for this button is handled elsewhere on the window. Because the field is
	''' WithEvents, that handler can bind through a Handles clause on Button1, and renaming the
	''' field means renaming that clause with it.
	''' </summary>
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents MenuItem136 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem137 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem138 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem139 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem140 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem141 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem142 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem143 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem144 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem145 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem146 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem147 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem148 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem149 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem150 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem151 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem152 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem153 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem154 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem155 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem156 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem157 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem158 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem166 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem167 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem168 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem169 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem170 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem172 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem173 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem174 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem175 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem176 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem177 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem178 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem179 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem180 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem181 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem182 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem183 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem184 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem185 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem186 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem187 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem188 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem189 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem190 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem191 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem192 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem193 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem194 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem195 As System.Windows.Forms.MenuItem
	''' <summary>
	''' Declaration order here does not decide where an item appears in the menu. Each item's place
	''' comes from its position in the MenuItems collection it is added to. So these names, listed
	''' out of numeric order, change nothing on screen, and reordering the lines would not move any
	''' entry.
	''' </summary>
	Friend WithEvents MenuItem160 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem161 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem162 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem163 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem164 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem165 As System.Windows.Forms.MenuItem
	Friend WithEvents MenuItem197 As System.Windows.Forms.MenuItem

End Class
