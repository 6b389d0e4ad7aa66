Option Explicit On
Option Infer Off
Option Strict On


Public NotInheritable Class SettingsForm

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub SettingsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FileBox.AllowDrop = True
    End Sub

    Private Sub FileBox_DragEnter(ByVal sender As [Object], ByVal e As System.Windows.Forms.DragEventArgs) Handles FileBox.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub FileBox_DragDrop(ByVal sender As [Object], ByVal e As DragEventArgs) Handles FileBox.DragDrop

        Dim AFile As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())

        Dim filePath As String
        For Each filePath In AFile
            FileBox.Text = filePath
        Next filePath

    End Sub

    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        If FileBox.Text = [String].Empty Or ValueBox2.Text = [String].Empty Or NameBox.Text = [String].Empty Then
            DevComponents.DotNetBar.MessageBoxEx.Show(Me, "برجاء ادخال معلومات قاعدة البيانات لاستكمال عملية الاعداد...", "عفواً", MessageBoxButtons.OK, MessageBoxIcon.[Error], MessageBoxDefaultButton.Button1)
        Else
            Dim pathAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            If Not System.IO.Directory.Exists(pathAppData & "\Pribetro-Toolkit") Then
                Try
                    System.IO.Directory.CreateDirectory(pathAppData & "\Pribetro-Toolkit")
                Catch
                End Try
            End If
            System.IO.File.WriteAllText(pathAppData & "\Pribetro-Toolkit\Database.ini", FileBox.Text & "[" & ValueBox2.Text & "[" & NameBox.Text)
            SettingsAccess.GetSettings().CKE = True
            SettingsAccess.GetSettings().Save()
            DevComponents.DotNetBar.MessageBoxEx.Show(Me, "تم اكمال اعداد اتصال الخادم ..برجاء اعادة تشغيل البرنامج", "تمت عملية اضافة قاعدة البيانات بنجاح", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub SecondaryButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondaryButton2.Click
        frmMain.SetStatusText("إعداد اتصال الخادم", "حفظ الاعدادات")
    End Sub
End Class
