using System.Linq;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

static class MessageBoxAnswer
{
    // Under Mono a MessageBox is a form in Application.OpenForms: a timer on the test's thread
    // reads it while it is shown and closes it with the given answer. Returns "title|text|buttons".
    public static string Click(Button button, DialogResult answer)
    {
        string shown = null;
        var timer = new Timer { Interval = 100 };
        timer.Tick += (s, e) =>
        {
            var box = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.GetType().Name == "MessageBoxForm");
            if (box == null) return;
            timer.Stop();
            var text = box.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).GetValue(box);
            shown = box.Text + "|" + text + "|" + string.Join(" ", box.Controls.OfType<Button>().Select(b => b.Text));
            box.DialogResult = answer;
        };
        timer.Start();
        button.PerformClick();
        timer.Stop();
        return shown;
    }
}
