Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows.Forms

Namespace TcRegister
    ''' <summary>
    ''' The licence control. ZZcheck_license tells coupon.vb the licence state kept in the lic table
    ''' of the local Access file. Placed on a form, it shows this machine's ID and registers a key:
    ''' Activated is raised for a key that checks, DeActivated when a saved key no longer does.
    ''' </summary>
    Public Class TCRegister
        Inherits UserControl

        Public Event Activated()
        Public Event DeActivated()

        Public Property ZZAccessCon As String
        Public Property ZZAccessDatabase As Boolean
        ' The Access file that the control reads and writes, relative to the program's folder.
        Public Property ZZAccessDatabase_Path As String
        Public Property ZZEmail As String
        Public Property ZZlicenseID As String
        Public Property ZZMysqlCon As String
        Public Property ZZUserID As String
        Public Property ZZwebserver As String

        ' The program code that coupon.vb's check_license passes.
        Const TabProg As String = "ITCP"

        Dim custid, licno, licky, email As String

        Dim txtMachineID As New TextBox With {.Name = "txtMachineID", .ReadOnly = True}
        Dim txtUserID As New TextBox With {.Name = "txtUserID"}
        Dim txtLicense As New TextBox With {.Name = "txtLicense"}
        Dim txtKey As New TextBox With {.Name = "txtKey"}
        Dim txtEmail As New TextBox With {.Name = "txtEmail"}
        Dim WithEvents btnRegister As New Button With {.Name = "btnRegister", .Text = "ลงทะเบียน"}

        Public Sub New()
            Dim captions() As String = {"รหัสเครื่อง", "รหัสผู้ใช้", "จำนวนเครื่อง", "รหัสลงทะเบียน", "E-mail"}
            Dim boxes() As TextBox = {txtMachineID, txtUserID, txtLicense, txtKey, txtEmail}
            For i = 0 To 4
                Controls.Add(New Label With {.Text = captions(i), .Bounds = New Rectangle(20, 23 + i * 35, 155, 24)})
                boxes(i).SetBounds(180, 20 + i * 35, 400, 24)
                Controls.Add(boxes(i))
            Next
            btnRegister.SetBounds(180, 200, 150, 32)
            Controls.Add(btnRegister)
        End Sub

        ''' <summary>
        ''' 0 when prog's row holds no key (trial), the licence count when the key checks against this
        ''' machine, -1 when it does not. A file that cannot be opened throws.
        ''' </summary>
        Public Function ZZcheck_license(ByVal prog As String, ByVal accessDatabase As Boolean, ByVal path As String) As Integer
            ReadLic(prog, path)
            If licky = "" Then Return 0
            If KeyChecks(prog) Then Return CInt(Val(licno))
            Return -1
        End Function

        Private Function KeyChecks(ByVal prog As String) As Boolean
            Dim pc As New procheck.ProCheck
            Return pc.CheckID(pc.GetID(), custid, CInt(Val(licno)), licky, prog)
        End Function

        Private Function OpenAccess(ByVal path As String) As OleDbConnection
            Dim con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & IO.Path.Combine(Application.StartupPath, path))
            con.Open()
            Return con
        End Function

        ' A missing row reads as empty values.
        Private Sub ReadLic(ByVal prog As String, ByVal path As String)
            custid = "" : licno = "" : licky = "" : email = ""
            Dim con As OleDbConnection = OpenAccess(path)
            Try
                Dim cmd As New OleDbCommand With {.Connection = con, .CommandText = "SELECT custid, licno, licky, email FROM lic WHERE prog = ?"}
                cmd.Parameters.AddWithValue("@prog", prog)
                Dim dr As OleDbDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    custid = dr("custid").ToString
                    licno = dr("licno").ToString
                    licky = dr("licky").ToString
                    email = dr("email").ToString
                End If
                dr.Close()
            Finally
                con.Close()
            End Try
        End Sub

        Private Sub TCRegister_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
            txtMachineID.Text = New procheck.ProCheck().GetID()
            ReadLic(TabProg, ZZAccessDatabase_Path)
            txtUserID.Text = custid
            txtLicense.Text = licno
            txtKey.Text = licky
            txtEmail.Text = email
            If licky <> "" AndAlso Not KeyChecks(TabProg) Then RaiseEvent DeActivated()
        End Sub

        ' Only a key that checks is saved.
        Private Sub btnRegister_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRegister.Click
            custid = txtUserID.Text
            licno = txtLicense.Text
            licky = txtKey.Text
            email = txtEmail.Text
            If Not KeyChecks(TabProg) Then
                MsgBox("รหัสลงทะเบียนไม่ถูกต้อง", , "หมายเหตุ")
                Exit Sub
            End If
            Dim con As OleDbConnection = OpenAccess(ZZAccessDatabase_Path)
            Try
                Dim cmd As New OleDbCommand With {.Connection = con, .CommandText = "UPDATE lic SET custid = ?, licno = ?, licky = ?, email = ? WHERE prog = ?"}
                cmd.Parameters.AddWithValue("@custid", custid)
                cmd.Parameters.AddWithValue("@licno", licno)
                cmd.Parameters.AddWithValue("@licky", licky)
                cmd.Parameters.AddWithValue("@email", email)
                cmd.Parameters.AddWithValue("@prog", TabProg)
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try
            RaiseEvent Activated()
        End Sub
    End Class
End Namespace
