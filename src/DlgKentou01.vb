' Edits a working copy of a CDataJyouken01 condition object in a modal dialog and returns it to
' the caller only when OK is accepted. Loading the dialog, changing the combo box and leaving the
' Kirido box each write into mJyouken. Each of these then refreshes the koubai display from
' GetKoubai and redraws both preview images from metafiles. OK re-runs GetKoubai and refuses to
' close while its string is empty or its error flag is 1.
Imports System.IO

Public Class DlgKentou01
    ''' <summary>
    ''' Index into HanteiTypeTBL, used for the window title and passed on to the explanation form.
    ''' </summary>
    Private m_hanteityep As Integer

    ''' <summary>
    ''' Working copy, so edits never reach the caller's object unless the dialog ends with OK.
    ''' </summary>
    Private mJyouken As New CDataJyouken01

    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken01)
        m_hanteityep = hanteityep
        mJyouken.Copy(mdata)
        Me.ShowDialog()
        ' On Cancel or close the caller's data is left as it was.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim mstr As String
        Dim errflg As Integer
        Dim koubai As Double
        koubai = DBLNULL
        ' errflg is read after the call as the range flag, so it must be set by GetKoubai.
        mstr = mJyouken.GetKoubai(errflg, koubai)
        '入力チェック
        If mstr = "" Then
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
            Return
        End If
        If errflg = 1 Then
            AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
            Return
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Return
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub setImageData()

        Dim metafile As String
        Dim ms As MemoryStream

        ' The old image is disposed before each redraw, so repeated redraws do not pile up images.
        If Me.PictureBox2.Image IsNot Nothing Then
            Me.PictureBox2.Image.Dispose()
            Me.PictureBox2.Image = Nothing
        End If

        'メタファイル作成
        metafile = DrawMetaFile_01(0.76, mJyouken.KubunIndex, mJyouken.GetKiridoIndex())
        ' Copying the file bytes into memory keeps the image from depending on the metafile, which
        ' DeleteMetafile removes at the end.
        ms = New MemoryStream(File.ReadAllBytes(metafile))
        Me.PictureBox2.Image = Image.FromStream(ms)

        If Me.PictureBox1.Image IsNot Nothing Then
            Me.PictureBox1.Image.Dispose()
            Me.PictureBox1.Image = Nothing
        End If

        'メタファイル作成
        metafile = DrawMetaFile_01Kubun(0.76, mJyouken.KubunIndex)
        ms = New MemoryStream(File.ReadAllBytes(metafile))
        Me.PictureBox1.Image = Image.FromStream(ms)

        DeleteMetafile()

    End Sub

    Private Sub DlgKentou01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        setImageData()


        Me.CmbKubun.SelectedIndex = mJyouken.KubunIndex

        ' DBLNULL marks "no value" and is shown as DBNull so the editor stays blank.
        Me.txtKirido.EditValue = IIf(mJyouken.Kirido <> DBLNULL, mJyouken.Kirido, DBNull.Value)
        Dim errflg As Integer = 0
        Dim koubai As Double = DBLNULL
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai(errflg, koubai))

        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou

    End Sub
    Private Function CreateMetafile(ByVal savefilepath As String) As System.Drawing.Imaging.Metafile
        ' The 1x1 bitmap only supplies a reference device context for the EMF written to
        ' savefilepath.
        Dim bmp As New Bitmap(1, 1)        'Bitmap作成
        Dim g As Graphics = Graphics.FromImage(bmp)    'Graphics作成
        Dim metafile As System.Drawing.Imaging.Metafile
        'GraphicsオブジェクトのHDCを取得
        Dim m_hdc As System.IntPtr = g.GetHdc()

        'メタファイルを作成
        metafile = New System.Drawing.Imaging.Metafile( _
            savefilepath, m_hdc, System.Drawing.Imaging.EmfType.EmfOnly)
        g.Dispose()
        bmp.Dispose()
        Return metafile

    End Function


    Private Sub CmbKubun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbKubun.SelectedIndexChanged

        mJyouken.KubunIndex = Me.CmbKubun.SelectedIndex
        Dim errflg As Integer = 0
        Dim koubai As Double = DBLNULL
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai(errflg, koubai))
        setImageData()

    End Sub

    Private Sub txtKirido_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKirido.LostFocus

        ' Non-numeric or empty text stores DBLNULL, clearing Kirido rather than keeping the old
        ' value.
        If IsNumeric(sender.Text) Then
            mJyouken.Kirido = sender.Text
        Else
            mJyouken.Kirido = DBLNULL
        End If
        Dim errflg As Integer = 0
        Dim koubai As Double = DBLNULL
        Me.UcKoubai.SetKoubaiString(mJyouken.GetKoubai(errflg, koubai))

        setImageData()

    End Sub

    Private Sub SBtnKaisetu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBtnKaisetu.Click

        Dim frm As New RefKentouKaisetu
        ' The explanation form is shown for the same hantei type, then closed and disposed once
        ' ShowForm returns.
        frm.ShowForm(m_hanteityep)
        frm.Close()
        frm.Dispose()

    End Sub

    Private Sub UcKoubai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcKoubai.Load

    End Sub
End Class
