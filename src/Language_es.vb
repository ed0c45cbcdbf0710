' Applies Spanish text to caller-supplied forms and controls, and loads the saved language setting
' into a text box. Nothing is stored between calls, so the functions can run in any order, and
' each one only overwrites Text properties.
Imports System.IO

Module Language_es

    Sub main(lg As TextBox)
        Dim path As String = "My settings\lng.txt"

        ' The relative path resolves against the process's current directory, and a missing file
        ' throws from the constructor, which nothing here catches.
        Using sw As StreamReader = New StreamReader(path)

            Dim Answer As String = sw.ReadToEnd()
            ' The file's entire content, including any trailing newline, is shown unchanged.
            lg.Text = Answer

        End Using

    End Sub

    Function frmMsg_es(frm As Form, lbl1 As Label, lbl2 As Label)

        frm.Text = "Información sobre actualizaciones"
        lbl1.Text = "ELRANEX SQL está actualizado"
        lbl2.Text = "Ya está usando la última version de ELRANEX SQL"

        ' No return type is declared, so True comes back as Object, whatever the controls held
        ' before.
        Return True

    End Function

    Function frmlogin_es(frm As Form, ch1 As CheckBox, ch2 As CheckBox, lbldb As Label, lblsv As Label, lbluser As Label, lblpw As Label _
                      , lbladb As Label, lblcdb As Label, lblfor As Label, btnVa As Button, btndb As Button, btnBack As Button)
        frm.Text = "Conexión"
        ch2.Text = "Usuario SQL"
        ch1.Text = "Usuario Windows"
        lbldb.Text = "Motor actual :"
        lblsv.Text = "Sevidor :"
        lbluser.Text = "Usuario :"
        lblpw.Text = "Contraseña :"
        lblfor.Text = "Para Oracle"
        lbladb.Text = "Agregar base de datos"
        lblcdb.Text = "Base de datos actual :"
        btnVa.Text = "Acpetar"
        btndb.Text = "Agregar"
        btnBack.Text = "Atrás"
        Return True
    End Function

    ''' <summary>
    ''' Sets the same strings as frmlogin_es, so any change to the login text must be made in both.
    ''' </summary>
    Function frmlogin1_es(frm As Form, ch1 As CheckBox, ch2 As CheckBox, lbldb As Label, lblsv As Label, lbluser As Label, lblpw As Label _
                     , lbladb As Label, lblcdb As Label, lblfor As Label, btnVa As Button, btndb As Button, btnBack As Button)
        frm.Text = "Conexión"
        ch2.Text = "Usuario SQL"
        ch1.Text = "Usuario Windows"
        lbldb.Text = "Motor actual :"
        lblsv.Text = "Sevidor :"
        lbluser.Text = "Usuario :"
        lblpw.Text = "Contraseña :"
        lblfor.Text = "Para Oracle"
        lbladb.Text = "Agregar base de datos"
        lblcdb.Text = "Base de datos actual :"
        btnVa.Text = "Acpetar"
        btndb.Text = "Agregar"
        btnBack.Text = "Atrás"
        Return True
    End Function

End Module
