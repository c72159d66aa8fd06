''' <summary>
''' Dialog that shows the start and end times of a load record, an unload record, or both. The
''' caller sets IDCarga and/or IDDescarga and then calls CarregaDados. For each ID that is not
''' empty, CarregaDados fills the matching table, reads the first row's time columns and writes them
''' to the text boxes as short times. Failures are shown in a message box rather than thrown.
''' </summary>
Public Class DlgInformativo

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' An empty string means no load was requested, so the first block of CarregaDados is skipped.
    ''' </summary>
    Dim PropIDCarga As String = ""
    Dim PropIDDesCarga As String = ""

    Sub CarregaDados()
        If PropIDCarga <> "" Then
            Try
                Me.DETALHAMENTOCARGATableAdapter.Fill(Me.CargaDescDataSet.DETALHAMENTOCARGA, PropIDCarga)
                Dim hora As Date
                ' Rows(0) throws if the fill returned no rows. The catch shows that error as a
                ' message.
                hora = CDate(CargaDescDataSet.DETALHAMENTOCARGA.Rows(0).Item("HORAINI_CA").ToString)
                Me.TxtHoraCarga.Text = hora.ToShortTimeString
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

        ' Runs independently of the load block, so one call can fill both sections.
        If PropIDDesCarga <> "" Then
            Try
                Me.DETALHAMENTODESCARGATableAdapter.Fill(Me.CargaDescDataSet.DETALHAMENTODESCARGA, PropIDDesCarga)
                Dim horaIni As Date
                Dim horaFim As Date
                horaIni = CDate(CargaDescDataSet.DETALHAMENTODESCARGA.Rows(0).Item("HORAINI_DE").ToString)
                horaFim = CDate(CargaDescDataSet.DETALHAMENTODESCARGA.Rows(0).Item("HORAFIM_DE").ToString)
                Me.TxtInicio.Text = horaIni.ToShortTimeString
                Me.TxtFim.Text = horaFim.ToShortTimeString
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Public WriteOnly Property IDCarga() As String
        Set(ByVal value As String)
            PropIDCarga = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before CarregaDados runs. A later assignment has no effect until it is called
    ''' again.
    ''' </summary>
    Public WriteOnly Property IDDescarga() As String
        Set(ByVal value As String)
            PropIDDesCarga = value
        End Set
    End Property

    ''' <summary>
    ''' The handler is empty, so nothing loads when the dialog opens.
    ''' </summary>
    Private Sub DlgInformativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
