' Stand-in for the host's xPlanToolkit, written for this project: only the members that
' DocumentSupplierLibrary calls. License.Check stands in for the licence server and always refuses.

Namespace xPlanToolkit.Common
    Public Module Utility
        ''' <summary>Puts the image into that column of every row.</summary>
        Public Sub FillImage(ByVal Table As System.Data.DataTable, ByVal Column As String, ByVal Image As Image)
            For Each r As DataRow In Table.Rows
                r(Column) = Image
            Next
        End Sub
    End Module
End Namespace

Namespace xPlanToolkit.Windows.Security
    Public Module License
        ''' <summary>The licence server stand-in: no licence passes.</summary>
        Public Function Check(ByVal License As String, ByVal Code As String, ByVal Description As String, ByVal ShowForm As Boolean) As Boolean
            Return False
        End Function
    End Module
End Namespace

Namespace xPlanToolkit.Windows.Form
    Public Class TextBox
        Inherits System.Windows.Forms.TextBox
        Public BackColor_OnEnter As Color
        Public BackColor_OnLeave As Color
        Public ForeColorOnEmpty As Color
        Public TextOnEmpty As String
    End Class

    Public Class DateTimePicker
        Inherits System.Windows.Forms.DateTimePicker
        Public BackColor_OnEnter As Color
        Public BackColor_OnLeave As Color
    End Class
End Namespace

Namespace xPlanToolkit.Windows.Form.MessageBox
    Public Class Dialog
        Public Enum Icon
            Question
            [Stop]
        End Enum

        ''' <summary>When set (by a test), every box answers this at once and shows nothing.</summary>
        Public Shared Answer As DialogResult?
        ''' <summary>The text of the last box asked for.</summary>
        Public Shared LastText As String

        Public Shared Function Show(ByVal ex As Exception) As DialogResult
            Return Ask(ex.Message, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Function

        Public Shared Function Show(ByVal Text As String, ByVal Caption As String, ByVal Buttons As MessageBoxButtons, ByVal Type As Icon) As DialogResult
            Return Ask(Text, Caption, Buttons, If(Type = Icon.Question, MessageBoxIcon.Question, MessageBoxIcon.Stop))
        End Function

        Public Shared Function Show(ByVal Text As String, ByVal Caption As String, ByVal Buttons As MessageBoxButtons, ByVal Type As DataPLAN_SDK.Rules.DataPLAN_Dal.SmartException.ExceptionTypeEnum) As DialogResult
            Return Ask(Text, Caption, Buttons, MessageBoxIcon.Warning)
        End Function

        Private Shared Function Ask(ByVal Text As String, ByVal Caption As String, ByVal Buttons As MessageBoxButtons, ByVal Image As MessageBoxIcon) As DialogResult
            LastText = Text
            If Answer.HasValue Then Return Answer.Value
            Return System.Windows.Forms.MessageBox.Show(Text, Caption, Buttons, Image)
        End Function
    End Class
End Namespace
