Namespace Global.Fennoren.Web.Help

    ''' <summary>The form that Helper.FormatErrorMessage gives an error.</summary>
    Public Enum ErrorMsgFormat
        HTML
    End Enum

End Namespace
