' Builds the form through InitializeComponent after the base constructor, and on disposal releases
' the components container before the base Form cleans up.
Partial Public Class Tolmatch
    Inherits System.Windows.Forms.Form


    Public Sub New()
        MyBase.New()

        
        InitializeComponent()

    End Sub

    
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub



#Region " Windows Form Designer generated code "

    Dim PlayersCNTR As Integer = 0
    Dim UcanSpeak As Boolean = False
    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 44 entries (0 to 43), and textVboxe holds
    ''' 28.
    ''' </summary>
    Dim alfavite(43) As String
    Dim textVboxe(27) As String
    Dim engtransDONE As Boolean = False

#End Region

End Class
