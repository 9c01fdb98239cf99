/*
 * Opens the form, clicks each of the three buttons and checks the title, text and buttons of the
 * message box each shows, giving each box a different answer.
 */
using System.Windows.Forms;
using Xunit;

public class Exp52Tests
{
    static Button Find(Form form, string name) => (Button)form.Controls.Find(name, true)[0];

    [Fact]
    public void EachButtonShowsItsMessageBox()
    {
        using (var form = new exp5_2.Form1())
        {
            form.Show();
            Assert.Equal("Robin|Today is a good day|OK", MessageBoxAnswer.Click(Find(form, "Button1"), DialogResult.OK));
            Assert.Equal("wrong|You are wrong|Yes No Cancel", MessageBoxAnswer.Click(Find(form, "Button2"), DialogResult.Cancel));
            Assert.Equal("exit|你要離開系統嗎？|Yes No", MessageBoxAnswer.Click(Find(form, "Button3"), DialogResult.No));
            // None of the answers, No included, closes the form.
            Assert.True(form.Visible);
        }
    }
}
