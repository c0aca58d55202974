/*
 * Lets the user tick which browsing traces to clear, then clears each ticked one by running
 * RunDll32 on InetCpl.cpl,ClearMyTracksByProcess with that item's code. Items pairs every checkbox
 * with its code, and the select-all, clear-all and run handlers all loop over that one array, so
 * an item added there is handled by all three. Running refuses an empty selection, asks for
 * confirmation, then runs the processes one after another under a wait cursor.
 */
using System;
using System.Diagnostics;
using System.Windows.Forms;

namespace ブラウザーの痕跡削除
{
    public partial class Internet_Impression_Delete : Form
    {
        public Internet_Impression_Delete()
        {
            InitializeComponent();
        }

        /// <summary>
        /// The five items and the ClearMyTracksByProcess code that clears each one.
        /// </summary>
        private Tuple<CheckBox, int>[] Items()
        {
            // A new array is built on each call, so it reads the current checkbox fields. Its
            // order is the order the processes run in; for example, cookies (2) run before history
            // (1).
            return new[]
            {
                Tuple.Create(ie_ichiji, 8),
                Tuple.Create(password, 32),
                Tuple.Create(form_data, 16),
                Tuple.Create(cookie, 2),
                Tuple.Create(etsuranrireki, 1),
            };
        }

        private void SetAll(bool check)
        {
            foreach (var item in Items())
            {
                item.Item1.Checked = check;
            }
        }

        private void SelectAllButton_Click(object sender, EventArgs e)
        {
            SetAll(true);
        }

        private void ClearAllButton_Click(object sender, EventArgs e)
        {
            SetAll(false);
        }

        private void RunButton_Click(object sender, EventArgs e)
        {
            // TrueForAll gives true only when every box is unchecked, so one ticked box is enough
            // to go on.
            if (Array.TrueForAll(Items(), item => !item.Item1.Checked))
            {
                MessageBox.Show("削除する項目が選択されていません。", "ブラウザーの痕跡削除", MessageBoxButtons.OK, MessageBoxIcon.Error);
                return;
            }
            // The default button is No, so pressing Enter does not delete anything.
            if (MessageBox.Show("選択されている項目を削除しますか？", "ブラウザーの痕跡削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) != DialogResult.Yes)
            {
                return;
            }
            Cursor = Cursors.WaitCursor;
            foreach (var item in Items())
            {
                if (item.Item1.Checked)
                {
                    // Each run is awaited, so the completion message appears only after all of them finish.
                    Process.Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess " + item.Item2).WaitForExit();
                }
            }
            Cursor = Cursors.Default;
            MessageBox.Show("ブラウザーの痕跡削除が完了しました。", "ブラウザーの痕跡削除", MessageBoxButtons.OK, MessageBoxIcon.Information);
        }

        private void CloseButton_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void VersionButton_Click(object sender, EventArgs e)
        {
            new AboutForm().Show(this);
        }
    }
}
