''' <summary>
''' Checks login against one seeded user. The right pair hides LoginForm and shows HomeMenu with the
''' user name, and logout reverses this. A wrong or missing entry shows a message and opens nothing.
''' The constructor reseeds user_login and shows LoginForm before each test.
''' </summary>
Public Class LoginTests
    Implements IClassFixture(Of FreshDatabase), IDisposable

    Private ReadOnly Forms As WindowsApplication1.My.MyProject.MyForms = WindowsApplication1.My.MyProject.Forms

    Public Sub New(ByVal database As FreshDatabase)
        FreshDatabase.Execute("delete from user_login")
        FreshDatabase.Execute("insert into user_login values (?, ?)", "somchai", "pass1")
        Forms.LoginForm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    <Fact>
    Public Sub GoodPairOpensHomeMenuWithTheUserName()
        Forms.LoginForm.txt_user.Text = "somchai"
        Forms.LoginForm.txt_pass.Text = "pass1"
        ' Answer is used even on success so the test can assert that no message appeared.
        Dim messages As List(Of String) = Answer(Sub() Forms.LoginForm.bt_login.PerformClick())

        Assert.Empty(messages)
        Assert.True(Forms.HomeMenu.Visible)
        Assert.Equal("somchai", Forms.HomeMenu.lbl_user.Text)
        Assert.False(Forms.LoginForm.Visible)
        Forms.HomeMenu.bt_logout.PerformClick()
        Assert.False(Forms.HomeMenu.Visible)
        Assert.True(Forms.LoginForm.Visible)

        ' Closing HomeMenu closes the main form, which ends the program.
        Dim login As Form = Forms.LoginForm
        ' The reference is kept beforehand because the default-instance property hands out a new
        ' form once the old one is disposed.
        Forms.HomeMenu.Show()
        Forms.HomeMenu.Close()
        Assert.True(login.IsDisposed)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyBoxShowsTheMessageAndOpensNothing()
        Forms.LoginForm.txt_user.Text = "somchai"
        Forms.LoginForm.txt_pass.Text = "wrong"
        Assert.Equal({"ชื่อผู้ใช้หรือรหัสผ่านไม่ถูกต้อง"}, Answer(Sub() Forms.LoginForm.bt_login.PerformClick()))
        ' An empty password gives a different message from a wrong one.
        Forms.LoginForm.txt_pass.Text = ""
        Assert.Equal({"กรุณากรอกชื่อผู้ใช้และรหัสผ่าน"}, Answer(Sub() Forms.LoginForm.bt_login.PerformClick()))

        Assert.True(Forms.LoginForm.Visible)
        Assert.False(Forms.HomeMenu.Visible)
    End Sub
End Class
