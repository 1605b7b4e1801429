''' <summary>
''' Modal dialog that edits a private copy of a CDataJyouken10 and copies it back into the caller's
''' object only when the dialog ends with OK. On load, and whenever the coefficient box loses focus,
''' the gradient text and the preview picture are rebuilt from the copy's current values. OK stays
''' refused while GetKoubai returns an empty string or leaves zentai at 1.
''' </summary>
Public Class DlgKentou10
    Private m_hanteityep As Integer
    Private mJyouken As New CDataJyouken10

    Public Sub ShowForm(ByVal hanteityep As Integer, ByVal mdata As CDataJyouken10)

        m_hanteityep = hanteityep
        ' Working on a copy means Cancel or closing the window leaves the caller's data untouched.
        mJyouken.Copy(mdata)
        Me.ShowDialog()
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            mdata.Copy(mJyouken)
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim zentai As Integer
        Dim sKoubai As String = ""
        Dim nKoubai As Double = DBLNULL

        sKoubai = mJyouken.GetKoubai(zentai, nKoubai)
        If sKoubai = "" Then
            '未入力データがある場合
            AppMessageBox("未入力のデータがあります。確認してください。", MsgBoxStyle.Information)
        Else
            If zentai = 1 Then
                AppMessageBox("範囲外の値が入力されています。入力し直してください。", MsgBoxStyle.Information)
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub setImageData()

        ' The previous image is disposed before each redraw so repeated focus changes do not pile
        ' up undisposed images.
        If PictureBox1.Image Is Nothing = False Then
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        End If

        Dim sPath As String
        Dim mStream As System.IO.MemoryStream
        Dim nKoubai As Double
        mJyouken.GetKoubai(0, nKoubai)
        sPath = DrawMetaFile_10(0.77, nKoubai)

        ' Loading from an in-memory copy of the bytes keeps the image independent of the file
        ' before DeleteMetafile runs.
        mStream = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(sPath))
        PictureBox1.Image = Image.FromStream(mStream)
        DeleteMetafile()

    End Sub
    Private Sub DlgKentou10_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' DBLNULL marks an unset coefficient and is shown as an empty box through DBNull.
        txtKiretuKeisuu.EditValue = IIf(mJyouken.KiretuKeisuu <> DBLNULL, mJyouken.KiretuKeisuu, DBNull.Value)
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))
        Me.Text = HanteiTypeTBL(m_hanteityep).HanteiMeisyou
        setImageData()

    End Sub

    Private Sub txtKiretuKeisuu_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKiretuKeisuu.LostFocus

        ' Any non-numeric text, including an empty box, stores DBLNULL, so OK then treats the
        ' value as missing.
        If IsNumeric(sender.Text) Then
            mJyouken.KiretuKeisuu = sender.Text
        Else
            mJyouken.KiretuKeisuu = DBLNULL
        End If
        UcKoubai.SetKoubaiString(mJyouken.GetKoubai(0, DBLNULL))

        setImageData()

    End Sub

    Private Sub SBtnKaisetu_Click(sender As Object, e As EventArgs) Handles SBtnKaisetu.Click
        Dim mguide As New RefKentouKaisetu
        mguide.ShowForm(m_hanteityep)
        mguide.Close()
        mguide.Dispose()
    End Sub
End Class
