/*
 * Drives the selector form through button clicks and checks which questions and answer labels it
 * shows. Each case opens a fresh form through Shown and presses buttons with PerformClick in the
 * order the question tree expects. It then asserts Visible, Enabled and Text on the form's
 * controls before closing the form. Each answered button is expected to turn disabled while its
 * sibling hides, so later asserts depend on the earlier clicks.
 */
using System.Windows.Forms;
using DataTypeSelector;
using Xunit;

// The forms share one screen and one message queue.
[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace DataTypeSelectorTests {
    public class DataTypeSelectorTests {
        /// <summary>
        /// The form must be shown before any assert, because on a hidden form Visible reads false
        /// for every child control whatever its own flag, so the visibility checks would fail.
        /// </summary>
        static frmDataTypeSelector Shown() {
            var frm = new frmDataTypeSelector();
            frm.Show();
            return frm;
        }

        [Fact]
        public void TheAnswersWalkTheTreeToADataType() {
            var frm = Shown();
            frm.btnYes.PerformClick();
            Assert.False(frm.btnYes.Enabled);
            Assert.False(frm.btnNo.Visible);
            frm.btnYYes.PerformClick();
            frm.btnYYYes.PerformClick();
            Assert.True(frm.lblYYYYes.Visible);
            Assert.Equal("Use Decimal.", frm.lblYYYYes.Text);
            Assert.False(frm.btnYYYes.Enabled);
            Assert.False(frm.btnYYNo.Visible);
            frm.Close();

            // Each path gets a new form, since the previous one keeps its answered buttons
            // disabled and hidden.
            frm = Shown();
            frm.btnYes.PerformClick();
            frm.btnYNo.PerformClick();
            Assert.True(frm.lblYNo.Visible);
            Assert.Equal("Use String", frm.lblYNo.Text);
            Assert.False(frm.btnYYes.Visible);
            frm.Close();

            frm = Shown();
            frm.btnNo.PerformClick();
            Assert.False(frm.btnYes.Visible);
            frm.btnNYes.PerformClick();
            Assert.True(frm.lblNYes.Visible);
            Assert.Equal("Use Date", frm.lblNYes.Text);
            Assert.False(frm.btnNNo.Visible);
            frm.Close();

            frm = Shown();
            frm.btnNo.PerformClick();
            frm.btnNNo.PerformClick();
            frm.btnNNYes.PerformClick();
            Assert.True(frm.lblNNYes.Visible);
            Assert.Equal("Use Boolean.", frm.lblNNYes.Text);
            Assert.False(frm.btnNNNo.Visible);
            frm.Close();
        }

        [Fact]
        public void TheWholeNumberBranchEndsWithTheSizeButtons() {
            var frm = Shown();
            frm.btnYes.PerformClick();
            frm.btnYYes.PerformClick();
            frm.btnYYNo.PerformClick();
            frm.btnYYNNo.PerformClick();
            frm.btnYYNNNo.PerformClick();
            // Three No answers down the Yes, Yes branch lead to a choice of size buttons rather
            // than an answer label.
            Assert.True(frm.btnByte.Visible && frm.btnShort.Visible && frm.btnLongInteger.Visible);
            Assert.Equal("<= 255", frm.btnByte.Text);
            frm.btnByte.PerformClick();
            Assert.True(frm.lblUseByte.Visible);
            Assert.Equal("Use Byte", frm.lblUseByte.Text);
            Assert.False(frm.btnByte.Enabled);
            // Picking one size hides the other two and disables the chosen one, just as the yes/no
            // steps do.
            Assert.False(frm.btnShort.Visible || frm.btnLongInteger.Visible);
            frm.Close();
        }

        [Fact]
        public void RestartBringsBackTheFirstQuestionWithEveryButtonEnabled() {
            var frm = Shown();
            frm.btnYes.PerformClick();
            frm.btnYYes.PerformClick();
            frm.btnYYNo.PerformClick();
            frm.btnYYNNo.PerformClick();
            frm.btnYYNNNo.PerformClick();
            frm.btnShort.PerformClick();
            // Restart must undo both hiding and disabling; the second walk checks that btnShort,
            // disabled by the first click, is enabled again.
            frm.btnRestart.PerformClick();
            Assert.True(frm.btnYes.Visible && frm.btnYes.Enabled && frm.btnNo.Visible && frm.btnNo.Enabled);
            Assert.False(frm.lblYes.Visible || frm.lblUseShort.Visible || frm.btnYYes.Visible || frm.btnShort.Visible);
            frm.btnYes.PerformClick();
            frm.btnYYes.PerformClick();
            frm.btnYYNo.PerformClick();
            frm.btnYYNNo.PerformClick();
            frm.btnYYNNNo.PerformClick();
            Assert.True(frm.btnShort.Enabled);
            frm.btnShort.PerformClick();
            Assert.True(frm.lblUseShort.Visible);
            frm.Close();
        }
    }
}
