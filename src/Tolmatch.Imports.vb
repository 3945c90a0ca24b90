#Region "Imports"

Option Strict On
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports AxHTTSLib
Imports Microsoft.VisualBasic


#End Region

Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer Generated Code "

#End Region

End Class
