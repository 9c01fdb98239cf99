/*
 * Checks the selected radio buttons and check boxes, clicks Button1, and checks that the message
 * box states their summed price.
 */
using System.Windows.Forms;
using Xunit;

public class Exp610Tests
{
    static string Buy(params string[] chosen)
    {
        using (var form = new exp6_10.Form1())
        {
            form.Show();
            foreach (var name in chosen)
            {
                var control = form.Controls.Find(name, true)[0];
                // Any control that is not a RadioButton is cast to CheckBox, so a name of another
                // control type throws.
                if (control is RadioButton radio) radio.Checked = true;
                else ((CheckBox)control).Checked = true;
            }
            return MessageBoxAnswer.Click((Button)form.Controls.Find("Button1", true)[0], DialogResult.OK);
        }
    }

    [Fact]
    public void BuyShowsTheTotalOfWhatIsChosen()
    {
        // The "C" format follows the current culture, so the expected amount matches the culture
        // the tests run under.
        Assert.Equal("money|你買的物品總共金額為：" + 103000.ToString("C") + "|OK",
            Buy("RadioButton1", "CheckBox1", "CheckBox3", "RadioButton5"));
    }

    [Theory]
    [InlineData(65000, "RadioButton2", "CheckBox2", "RadioButton6")]
    [InlineData(12000, "RadioButton3", "RadioButton4")]
    public void EachChoiceAddsItsOwnPrice(int total, params string[] chosen)
    {
        // Only the amount between the colon and the separator is compared.
        Assert.Contains("：" + total.ToString("C") + "|", Buy(chosen));
    }
}
