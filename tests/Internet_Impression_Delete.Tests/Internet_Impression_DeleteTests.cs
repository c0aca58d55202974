/*
 * Drives the form on its own STA thread and answers its message boxes from a timer on that same
 * thread, because MessageBox.Show blocks the test body until the box is dismissed. Run records the
 * text of each answered box, so the tests can check both the order and the wording. Answer builds
 * an action that closes a modal form with a given result. The first test checks the refusal when
 * nothing is selected. The second puts a shell-script RunDll32 first on PATH, so the exact
 * arguments can be read back from a log.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;
using ブラウザーの痕跡削除;

public class Internet_Impression_DeleteTests
{
    // Runs body on a thread with its own message loop; each answer in turn is run on the next
    // modal form that comes to the top. Returns the message of each message box answered.
    static List<string> Run(Action body, params Action<Form>[] answers)
    {
        var seen = new List<string>();
        Exception failure = null;
        var worker = new Thread(() =>
        {
            var pending = new Queue<Action<Form>>(answers);
            Form last = null, candidate = null;
            var timer = new System.Windows.Forms.Timer { Interval = 100 };
            timer.Tick += (s, e) =>
            {
                Form top = null;
                foreach (Form f in Application.OpenForms)
                    if (f.Modal && f.Visible) top = f;
                // A form is answered only after it has been the top modal form on two ticks in a
                // row, so it has stayed up a full interval. last keeps the same box from being
                // answered twice.
                bool settled = top == candidate;
                candidate = top;
                if (top == null || top == last || pending.Count == 0 || !settled) return;
                last = top;
                // The message is read by reflection from the non-public msgbox_text field where
                // the form has one; otherwise the form's title is recorded.
                var field = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
                seen.Add(field == null ? top.Text : (string)field.GetValue(top));
                // The answer is queued onto this thread's loop. There, setting DialogResult closes
                // the modal form and lets the blocked call return.
                top.BeginInvoke(pending.Dequeue(), top);
            };
            timer.Start();
            try { body(); } catch (Exception ex) { failure = ex; }
            timer.Dispose();
        });
        worker.SetApartmentState(ApartmentState.STA);
        worker.Start();
        // If a box is never answered, for example when more boxes appear than answers were given,
        // the body stays blocked and the 60-second join turns that into a failure.
        if (!worker.Join(TimeSpan.FromSeconds(60))) throw new TimeoutException("A form was left open.");
        if (failure != null) throw new Exception("The test body failed.", failure);
        return seen;
    }

    static Action<Form> Answer(DialogResult result)
    {
        return f => f.DialogResult = result;
    }

    [Fact]
    public void RunWithNothingCheckedIsRefused()
    {
        var seen = Run(() =>
        {
            var tool = new Internet_Impression_Delete();
            tool.Show();
            tool.SelectAllButton.PerformClick();
            tool.ClearAllButton.PerformClick();
            tool.RunButton.PerformClick();
            tool.Close();
        }, Answer(DialogResult.OK));
        Assert.Equal(new[] { "削除する項目が選択されていません。" }, seen);
    }

    [Fact]
    public void CheckedItemsRunRunDll32WithTheirCodesOnlyAfterYes()
    {
        // A RunDll32 of the test's own, first on PATH, writes down what it is asked to run.
        string folder = Path.Combine(Path.GetTempPath(), "rundll32-" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(folder);
        string log = Path.Combine(folder, "log");
        File.WriteAllText(Path.Combine(folder, "RunDll32"), "#!/bin/sh\necho \"$*\" >> '" + log + "'\n");
        System.Diagnostics.Process.Start("chmod", "+x " + Path.Combine(folder, "RunDll32")).WaitForExit();
        string path = Environment.GetEnvironmentVariable("PATH");
        Environment.SetEnvironmentVariable("PATH", folder + ":" + path);
        try
        {
            var seen = Run(() =>
            {
                var tool = new Internet_Impression_Delete();
                tool.Show();
                tool.SelectAllButton.PerformClick();
                tool.password.Checked = false;
                tool.form_data.Checked = false;
                tool.etsuranrireki.Checked = false;
                tool.RunButton.PerformClick();
                Assert.False(File.Exists(log));
                tool.RunButton.PerformClick();
                tool.Close();
            }, Answer(DialogResult.No), Answer(DialogResult.Yes), Answer(DialogResult.OK));
            Assert.Equal(new[] { "選択されている項目を削除しますか？", "選択されている項目を削除しますか？", "ブラウザーの痕跡削除が完了しました。" }, seen);
            // Only ie_ichiji (8) and cookie (2) stay checked, and they run in Items order, so the
            // log holds 8 and then 2.
            Assert.Equal(new[] { "InetCpl.cpl,ClearMyTracksByProcess 8", "InetCpl.cpl,ClearMyTracksByProcess 2" }, File.ReadAllLines(log));
        }
        finally
        {
            Environment.SetEnvironmentVariable("PATH", path);
        }
    }
}
