' Stand-in for HM_FarsiCalendar (Persian date picker control): FarsiDate.FarsiToday gives today's
' Persian date as yyyy/MM/dd, and the HM_FarsiCalendar control is a plain date text box with the
' style properties the designers set.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.HM_FarsiCalendar
    Public Class FarsiDate
        Public Shared ReadOnly Property FarsiToday As String
            Get
                Dim pc As New System.Globalization.PersianCalendar
                Dim d As Date = Date.Today
                Return pc.GetYear(d).ToString("0000") & "/" & pc.GetMonth(d).ToString("00") & "/" & pc.GetDayOfMonth(d).ToString("00")
            End Get
        End Property
    End Class

    Public Class HM_FarsiCalendar
        Inherits TextBox

        Public Event Load As EventHandler

        Public Property BodyBackColor As Color
        Public Property BodyForeColor As Color
        Public Property HeaderBackColor As Color
        Public Property HeaderForeColor As Color
        Public Property SelectedBackColor As Color
        Public Property SelectedForeColor As Color
        Public Property HeaderFont As Font
        Public Property TitleFont As Font
        Public Property Max_Date As String
        Public Property Min_Date As String

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RaiseEvent Load(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
