' Sets up an account dialog in one of three ways and then shows it modally: empty for adding
' ("a"), loaded for editing ("m"), or loaded read-only with secrets masked (any other mode). Form5
' first stores the mode in modo_2 and fills the help-text fields. It then adjusts controls for the
' mode and, except when adding, calls carga_datos with reg to load the account. After loading,
' ayuda_p reads the bound grids' row counts and modo_2 to choose placeholder pictures, grid sizes
' and button visibility. A shared HelpProvider block follows, and ShowDialog runs last, so every
' control must be configured before it.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' InitializeComponent has to finish before Form5 or any other member touches a control, since
    ''' every control field is created there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only when disposing is True, that is, on an explicit
        ' Dispose rather than from the finalizer; the base form is disposed in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call comes last so the form's own handle and child controls are torn down after
        ' the component container is gone.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' These labels get their help strings in Form5: Label8 the incoming server, Label13 the
    ''' account use, Label16 the incoming port, Label17 and Label18 the certificate, Label14 the
    ''' algorithm.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label

#End Region

    ''' <summary>
    ''' Sets up the dialog for one account and shows it modally. "a" builds an empty add form. "m"
    ''' loads reg for editing. Any other value loads reg read-only with the secrets masked, and "b"
    ''' also shows Button11. Form5 returns only after the dialog closes.
    ''' </summary>
    Public Function Form5(ByVal reg As String, ByVal modo As String)
        ' The mode is copied to modo_2 before anything else because ayuda_p has no parameters and
        ' reads modo_2 to decide on grid resizing and button hiding.
        modo_2 = modo

        ' These help texts are filled on every call before any SetHelpString uses them. tipo_ayuda
        ' and tunombre_ayuda are left out here because their wording depends on the mode, and each
        ' branch below sets them.
        cuenta_ayuda = "Nombre descriptivo para esta cuenta de correo."
        pre_ayuda = "Pregunta secreta que elegiste cuando creaste esta cuenta y que te serviría en caso de perder la contraseña."
        res_ayuda = "Respuesta a la pregunta secreta."

        fecha_ayuda = "Fecha en la creaste esta cuenta."
        correo_e_ayuda = "Correo electrónico del remitente por defecto."
        responder_ayuda = "Si deseas que las respuestas a tus mensajes enviados con esta cuenta sean enviados a una dirección de correo distinta a la de esta cuenta."
        org_ayuda = "Organización o grupo al que perteneces."
        firma_ayuda = "Si deseas incorporar una firma a cada mensaje que envías con esta cuenta."
        tarjeta_ayuda = "Si deseas incorporar una tarjeta de visita a cada mensaje que envías con esta cuenta."

        ser_en_ayuda = "Nombre o dirección IP del Servidor Entrante."
        tipo_ser_en_ayuda = "Tipo de Servidor Entrante. Se define por el protocolo que utiliza."
        ID_ser_en_ayuda = "Identificador o Nombre de usuario utilizado para conectarse."
        con_ser_en_ayuda = "Contraseña utilizada para conectarse."
        puerto_ser_en_ayuda = "Puerto con el que trabaja el Servidor Entrante."
        usa_ssl_ayuda = "Si el servidor utiliza esta opción, actívala."
        boton_id_ayuda = "Si deseas ocultar el ID de usuario con asteriscos o no."
        boton_con_ayuda = "Si deseas ocultar la contraseña con asteriscos o no."

        ser_sa_ayuda = "Nombre o dirección IP del Servidor Saliente."
        puerto_ser_sa_ayuda = "Puerto con el que trabaja el Servidor Saliente."

        cer_ayuda = "Si utiliza un Certificado digital para firmar los mensajes enviados con esta cuenta de correo."
        pref_ayuda = "Incluye el certificado de cifrado y el algoritmo en cada mensaje que envía con esta cuenta de correo para que otros puedan enviarle correo cifrado en esas condiciones."
        algo_ayuda = "Algoritmo de cifrado."

        ' Only "a" and "m" get their own branches. Any other string, such as "b" or "p", falls
        ' into the read-only view branch.
        If modo = "a" Then
            Label1.Text = "Alta de una cuenta de Correo-e"
            Me.Text = "Formulario de altas"
            Button9.Text = "Sin *"
            Button14.Text = "Sin *"
            ' In add mode the sender and card buttons start disabled, and alias_ap below also
            ' hides Button18, Button17, Button16 and Button12.
            Button10.Enabled = False
            Button18.Enabled = False
            Button17.Enabled = False
            Button16.Enabled = False
            Button12.Enabled = False
            TabControl4.Enabled = False
            CheckBox3.Checked = False
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False


            ' The second ID and password boxes are emptied and disabled together with the radio
            ' buttons that share the SSL help text, so a new account starts with those options
            ' off.
            TextBox17.Text = ""
            TextBox26.Text = ""
            TextBox17.Enabled = False
            TextBox26.Enabled = False
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False

            TextBox21.ReadOnly = True
            ' Add mode sets its own wording for these two help fields; the other modes get theirs
            ' from ayuda_p, so the shared block always has a value to use.
            tipo_ayuda = "Uso que le vas a dar a esta cuenta."
            tunombre_ayuda = "Escribe el nombre del remitente que usarás por defecto en esta cuenta."
            ' alias_ap hides the alias create, modify and delete buttons (Button6, Button7,
            ' Button8) along with the sender buttons.
            Call alias_ap()
            ' Add mode never calls carga_datos or ayuda_p. Both grids and their tab controls are
            ' hidden and Label44 and Label45 are shown in their place. PictureBox11 and
            ' PictureBox12 keep whatever visibility the designer gave them.
            DataGrid11.Visible = False
            TabControl3.Visible = False
            Label44.Visible = True

            HelpProvider1.SetHelpString(Label44, " ")
            DataGrid2.Visible = False
            TabControl4.Visible = False
            Label45.Visible = True
            HelpProvider1.SetHelpString(Label45, " ")

            ' Button10's tooltip text changes with the mode: create here, edit in "m", view in the
            ' read-only branch.
            HelpProvider1.SetHelpString(Button10, "Crear la Tarjeta de visita.")

        ElseIf modo = "m" Then
            ' In edit mode TextBox18, which carries the account-name help text, is made read-only,
            ' so the account name can't be changed once created.
            Label1.Text = "Modificación de una cuenta de Correo-e"
            Me.Text = "Modificación de un Registro de un cuenta de Correo-e"
            CheckBox5.Enabled = True
            TextBox18.ReadOnly = True
            ' The two boxes are cleared before carga_datos, so nothing left from the designer
            ' remains if the load does not fill them.
            TextBox17.Text = ""
            TextBox26.Text = ""

            ' ayuda_p counts the rows of DataGrid11 and DataGrid2, so it has to run after
            ' carga_datos. Edit mode never calls alias_ap, so the alias buttons stay visible
            ' unless ayuda_p hides them.
            carga_datos(reg, modo)
            Call ayuda_p()
            HelpProvider1.SetHelpString(Button10, "Editar Propiedades de la Tarjeta de visita.")
        Else
            ' The view modes relabel the reveal buttons to "Ver …" and the masking buttons to "En
            ' claro", matching the masked text set further down.
            Button1.Text = "Ver Contraseña"
            Button2.Text = "Ver Respuesta"
            Button13.Text = "Ver ID"
            Button15.Text = "Ver Pregunta"
            Button9.Text = "En claro"
            Button14.Text = "En claro"
            ' The sender and card buttons are hidden here, and again by alias_ap below, which also
            ' hides the alias buttons; in the view modes no alias or sender can be changed.
            Button18.Visible = False
            Button17.Visible = False
            Button16.Visible = False
            Button12.Visible = False
            Label1.Text = "Propiedades de una cuenta de Correo-e"
            Me.Text = "Propiedades"
            Button3.Visible = False
            ' The answer and question boxes are masked before the load. Whether carga_datos
            ' overwrites them is decided inside carga_datos.
            TextBox3.Text = "******************************************************"
            TextBox25.Text = "******************************************************"
            ' These thirteen pictures are shown only in the view modes. Each gets a help string
            ' below (algorithm, signature, card or SSL text), so they take over the explanation
            ' role of the disabled inputs.
            PictureBox10.Visible = True
            PictureBox13.Visible = True
            PictureBox14.Visible = True
            PictureBox15.Visible = True
            PictureBox16.Visible = True
            PictureBox17.Visible = True
            PictureBox18.Visible = True
            PictureBox19.Visible = True
            PictureBox20.Visible = True
            PictureBox21.Visible = True
            PictureBox22.Visible = True
            PictureBox23.Visible = True
            PictureBox24.Visible = True

            ' The order alias_ap, then carga_datos, then ayuda_p matters. ayuda_p can only count
            ' grid rows once carga_datos has bound them, and it can show nothing that alias_ap
            ' already hid.
            Call alias_ap()
            carga_datos(reg, modo)
            Call ayuda_p()

            HelpProvider1.SetHelpString(Button10, "Ver Propiedades de la Tarjeta de visita.")
            HelpProvider1.SetHelpString(PictureBox10, algo_ayuda)
            HelpProvider1.SetHelpString(PictureBox13, firma_ayuda)
            HelpProvider1.SetHelpString(PictureBox14, firma_ayuda)
            HelpProvider1.SetHelpString(PictureBox15, tarjeta_ayuda)
            HelpProvider1.SetHelpString(PictureBox16, tarjeta_ayuda)

            HelpProvider1.SetHelpString(PictureBox17, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox18, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox19, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox20, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox21, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox22, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox23, usa_ssl_ayuda)
            HelpProvider1.SetHelpString(PictureBox24, usa_ssl_ayuda)

            ' Every input on the form is locked here, text boxes as read-only and check boxes,
            ' radio buttons, combos and the date picker as disabled, so the view modes cannot
            ' change the loaded record.
            TextBox1.ReadOnly = True
            TextBox2.ReadOnly = True
            TextBox3.ReadOnly = True
            TextBox4.ReadOnly = True
            TextBox5.ReadOnly = True
            TextBox6.ReadOnly = True
            TextBox7.ReadOnly = True
            TextBox8.ReadOnly = True
            TextBox9.ReadOnly = True
            TextBox10.ReadOnly = True
            TextBox11.ReadOnly = True
            TextBox12.ReadOnly = True
            TextBox13.ReadOnly = True
            TextBox14.ReadOnly = True
            TextBox15.ReadOnly = True
            TextBox17.ReadOnly = True
            TextBox18.ReadOnly = True
            TextBox19.ReadOnly = True
            TextBox20.ReadOnly = True
            TextBox21.ReadOnly = True
            CheckBox6.Enabled = False
            CheckBox3.Enabled = False
            CheckBox4.Enabled = False
            CheckBox1.Enabled = False
            CheckBox2.Enabled = False
            RadioButton1.Enabled = False
            RadioButton2.Enabled = False
            RadioButton3.Enabled = False
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            TextBox25.ReadOnly = True
            TextBox26.ReadOnly = True
            DateTimePicker1.Enabled = False
            ComboBox2.Enabled = False
            Button3.Enabled = False
            TextBox22.ReadOnly = True
            TextBox23.ReadOnly = True
            TextBox24.ReadOnly = True
            TextBox28.ReadOnly = True
            TextBox29.ReadOnly = True
            TextBox30.ReadOnly = True
            TextBox16.ReadOnly = True
            TextBox27.ReadOnly = True
            ComboBox3.Enabled = False

            ' These four boxes are masked after carga_datos, so their asterisks replace whatever
            ' the load put in them.
            TextBox1.Text = "*********************************************"
            TextBox2.Text = "*********************************************"
            TextBox17.Text = "**********************************************"
            TextBox26.Text = "**********************************************"
            ' "b" shows Button11 and keeps Button4's designer text. Every other view mode, "p" for
            ' example, relabels Button4 to "Cerrar".
            If modo = "b" Then
                Button11.Visible = True
            Else : Button4.Text = "Cerrar"
            End If
        End If

        ' From here on the help strings are the same in every mode. tipo_ayuda and tunombre_ayuda
        ' were set on each path above, by the "a" branch or by ayuda_p.
        HelpProvider1.SetHelpString(Label5, cuenta_ayuda)
        HelpProvider1.SetHelpString(TextBox18, cuenta_ayuda)

        HelpProvider1.SetHelpString(Label31, pre_ayuda)
        HelpProvider1.SetHelpString(TextBox25, pre_ayuda)
        HelpProvider1.SetHelpString(Label4, res_ayuda)
        HelpProvider1.SetHelpString(TextBox3, res_ayuda)

        HelpProvider1.SetHelpString(Label7, fecha_ayuda)
        HelpProvider1.SetHelpString(DateTimePicker1, fecha_ayuda)
        HelpProvider1.SetHelpString(Label35, fecha_ayuda)
        HelpProvider1.SetHelpString(Label13, tipo_ayuda)
        HelpProvider1.SetHelpString(ComboBox2, tipo_ayuda)
        HelpProvider1.SetHelpString(Label36, tipo_ayuda)

        HelpProvider1.SetHelpString(Button15, "Si deseas ocultar la Pregunta Secreta con asteriscos o no.")
        HelpProvider1.SetHelpString(Button2, "Si deseas ocultar la Respuesta con asteriscos o no.")
        HelpProvider1.SetHelpString(Label26, tunombre_ayuda)
        HelpProvider1.SetHelpString(TextBox4, tunombre_ayuda)
        HelpProvider1.SetHelpString(Label6, correo_e_ayuda)
        HelpProvider1.SetHelpString(TextBox5, correo_e_ayuda)
        HelpProvider1.SetHelpString(Label27, responder_ayuda)
        HelpProvider1.SetHelpString(TextBox19, responder_ayuda)
        HelpProvider1.SetHelpString(Label28, org_ayuda)
        HelpProvider1.SetHelpString(TextBox20, org_ayuda)
        HelpProvider1.SetHelpString(CheckBox4, firma_ayuda)
        HelpProvider1.SetHelpString(Label15, firma_ayuda)
        HelpProvider1.SetHelpString(TextBox21, firma_ayuda)
        HelpProvider1.SetHelpString(CheckBox5, tarjeta_ayuda)
        HelpProvider1.SetHelpString(Label24, tarjeta_ayuda)
        HelpProvider1.SetHelpString(TabControl2, "En estos campos tú Describes, Comentas y Anotas información sobre esta cuenta de correo.")

        ' The incoming-server help texts are attached to both the label and its input, so help
        ' works on either control.
        HelpProvider1.SetHelpString(Label12, tipo_ser_en_ayuda)
        HelpProvider1.SetHelpString(ComboBox1, tipo_ser_en_ayuda)
        HelpProvider1.SetHelpString(Label37, tipo_ser_en_ayuda)
        HelpProvider1.SetHelpString(Label8, ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox12, ser_en_ayuda)
        HelpProvider1.SetHelpString(Label2, ID_ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox1, ID_ser_en_ayuda)

        HelpProvider1.SetHelpString(Label3, con_ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox2, con_ser_en_ayuda)
        HelpProvider1.SetHelpString(Label10, puerto_ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox13, puerto_ser_en_ayuda)
        HelpProvider1.SetHelpString(Label16, puerto_ser_en_ayuda)
        HelpProvider1.SetHelpString(Button13, boton_id_ayuda)
        HelpProvider1.SetHelpString(Button1, boton_con_ayuda)

        HelpProvider1.SetHelpString(CheckBox1, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label30, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(CheckBox2, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label38, usa_ssl_ayuda)

        HelpProvider1.SetHelpString(Label9, ser_sa_ayuda)
        HelpProvider1.SetHelpString(TextBox15, ser_sa_ayuda)
        HelpProvider1.SetHelpString(Label11, puerto_ser_sa_ayuda)
        HelpProvider1.SetHelpString(TextBox14, puerto_ser_sa_ayuda)
        HelpProvider1.SetHelpString(Label23, puerto_ser_sa_ayuda)

        ' The SSL help text also goes to the radio buttons, panels and labels of both option
        ' groups, so every control in those groups shows the same help text.
        HelpProvider1.SetHelpString(CheckBox6, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label25, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(RadioButton1, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(RadioButton2, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(RadioButton3, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Panel2, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label39, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label40, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label41, usa_ssl_ayuda)

        HelpProvider1.SetHelpString(CheckBox3, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label29, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(RadioButton5, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(RadioButton6, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Panel1, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label42, usa_ssl_ayuda)
        HelpProvider1.SetHelpString(Label43, usa_ssl_ayuda)

        ' The second ID and password boxes and their mask buttons reuse the incoming-server texts,
        ' the same ones given to TextBox1, TextBox2, Button13 and Button1.
        HelpProvider1.SetHelpString(Label22, ID_ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox17, ID_ser_en_ayuda)
        HelpProvider1.SetHelpString(Label32, con_ser_en_ayuda)
        HelpProvider1.SetHelpString(TextBox26, con_ser_en_ayuda)
        HelpProvider1.SetHelpString(Button9, boton_id_ayuda)
        HelpProvider1.SetHelpString(Button14, boton_con_ayuda)

        HelpProvider1.SetHelpString(Label20, cer_ayuda)
        HelpProvider1.SetHelpString(Label17, cer_ayuda)
        HelpProvider1.SetHelpString(Label18, cer_ayuda)
        HelpProvider1.SetHelpString(TextBox16, cer_ayuda)
        HelpProvider1.SetHelpString(Label19, pref_ayuda)
        HelpProvider1.SetHelpString(TextBox21, pref_ayuda)
        HelpProvider1.SetHelpString(Label33, pref_ayuda)
        HelpProvider1.SetHelpString(TextBox27, pref_ayuda)
        HelpProvider1.SetHelpString(Label34, algo_ayuda)
        HelpProvider1.SetHelpString(ComboBox3, algo_ayuda)
        HelpProvider1.SetHelpString(Label14, algo_ayuda)

        ' The alias button texts are attached even when alias_ap or ayuda_p hides those buttons. A
        ' hidden control simply never shows its help.
        HelpProvider1.SetHelpString(Button6, "Crear un nuevo alias para esta cuenta.")
        HelpProvider1.SetHelpString(Button7, "Modificar las propiedades del alias seleccionado o con el triángolo negro.")
        HelpProvider1.SetHelpString(Button8, "Borrar el alias seleccionado o con el triángulo negro.")

        ' ayuda_solapa is a local because only the nine red-tab pictures use it, and their text is
        ' the same in every mode.
        Dim ayuda_solapa As String = "Los campos con solapa roja deben ser completados para agregar una nueva cuenta."
        HelpProvider1.SetHelpString(PictureBox1, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox2, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox3, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox4, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox5, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox6, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox7, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox8, ayuda_solapa)
        HelpProvider1.SetHelpString(PictureBox9, ayuda_solapa)

        ' ShowDialog blocks here until the user closes the form. Its DialogResult is not stored.
        Me.ShowDialog()

    End Function

    ''' <summary>
    ''' ayuda_p sets the view-mode help wording and the empty-grid placeholders. It must run after
    ''' carga_datos, and it reads modo_2 rather than a parameter.
    ''' </summary>
    Sub ayuda_p()

        ' These two fields overwrite the add-mode wording on every path except "a", and Form5
        ' reads them after this returns.
        tipo_ayuda = "Uso destinado a esta cuenta."
        tunombre_ayuda = "Nombre del remitente que usarás por defecto en esta cuenta."

        HelpProvider1.SetHelpString(TabControl3, "En estos campos se Describe, se Comenta y se Anota información sobre cada Alias.")
        ' The placeholder is made visible and given its text first, then hidden if the alias grid
        ' has a row. With zero rows it stays visible.
        PictureBox11.Visible = True
        HelpProvider1.SetHelpString(PictureBox11, "Ningún alias fue creado para esta cuenta de correo.")
        ' The grid's list counts its rows (under Mono an empty grid's CurrentRowIndex is 0). Any row hides the placeholder.
        If DataGrid11.BindingContext(DataGrid11.DataSource, DataGrid11.DataMember).Count > 0 Then
            PictureBox11.Visible = False
            If modo_2 = "p" Then
                ' Only "p" enlarges the alias grid, to 416 by 160; "m" and "b" keep the designer
                ' size. Example: "p" with two aliases hides PictureBox11 and resizes the grid.
                DataGrid11.Size = New Size(416, 160)
            End If
        Else : PictureBox11.Visible = True
            ' With no alias in edit mode, modify (Button7) and delete (Button8) are hidden and
            ' create (Button6) stays. In the view modes alias_ap already hid all three.
            If modo_2 = "m" Then
                Button7.Visible = False
                Button8.Visible = False
            End If
        End If

        HelpProvider1.SetHelpString(TabControl4, "En estos campos se Describe, se Comenta y se Anota información sobre cada Remitente.")
        ' The sender grid follows the same pattern as the alias grid: placeholder shown first,
        ' then hidden once the bound list has a row.
        PictureBox12.Visible = True
        HelpProvider1.SetHelpString(PictureBox12, "Ningún Remitente, salvo el de por defecto, fue creado para esta cuenta.")
        If DataGrid2.BindingContext(DataGrid2.DataSource, DataGrid2.DataMember).Count > 0 Then
            PictureBox12.Visible = False
            If modo_2 = "p" Then
                ' In "p", a sender grid with rows becomes 416 by 153 and DataGridTextBoxColumn1 is
                ' widened to 224 pixels.
                DataGrid2.Size = New Size(416, 153)
                DataGridTextBoxColumn1.Width = 224
            End If
        Else : PictureBox12.Visible = True
            ' With no sender in "m", Button17 and Button16 are hidden, since there is no row to
            ' modify or delete.
            If modo_2 = "m" Then
                Button17.Visible = False
                Button16.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' alias_ap hides every alias and sender action button. Form5 calls it before loading in add
    ''' and view modes, never in "m", where ayuda_p hides only the buttons that have no row to act
    ''' on.
    ''' </summary>
    Sub alias_ap()
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        ' Button12 is hidden here too, though ayuda_p never shows or hides it by row count.
        Button18.Visible = False
        Button17.Visible = False
        Button16.Visible = False
        Button12.Visible = False
    End Sub


End Class
