/*
 * Walks the user through a yes/no question tree that ends in a suggested data type, by revealing
 * labels and buttons already placed on the form, where only the first question, its two answers,
 * Exit and Restart start visible. Each click handler shows the next question or the final
 * suggestion, hides the opposite answer and disables the clicked button, so the chosen path stays
 * on screen but cannot be clicked again. The only state is the Visible and Enabled flags of the
 * controls, which btnRestart_Click sets back to the starting layout. Each handler changes only
 * controls of its own branch.
 */
using System;

namespace DataTypeSelector {
    public partial class frmDataTypeSelector : System.Windows.Forms.Form {
        [System.Diagnostics.DebuggerNonUserCode()]
        public frmDataTypeSelector() {
            InitializeComponent();
        }
        /// <summary>
        /// Answering No to the digits question opens the date or time question; Yes is hidden and
        /// No is disabled so the chosen answer stays visible but inert.
        /// </summary>
        private void btnNo_Click(object sender, EventArgs e) {
            lblNo.Visible = true;
            btnNYes.Visible = true;
            btnNNo.Visible = true;
            btnYes.Visible = false;
            btnNo.Enabled = false;
        }
        /// <summary>
        /// Leads to the currency question. Restart hides btnYYYes and btnYYNo but leaves their
        /// Enabled flag as it was, so they are re-enabled here; without that, a button clicked on
        /// an earlier pass would reappear greyed out.
        /// </summary>
        private void btnYYes_Click(object sender, EventArgs e) {
            lblYYYes.Visible = true;
            btnYYYes.Visible = true;
            btnYYYes.Enabled = true;
            btnYNo.Visible = false;
            btnYYes.Enabled = false;
            btnYYNo.Visible = true;
            btnYYNo.Enabled = true;
        }
        /// <summary>
        /// Returns the form to its starting layout: both first-question buttons are shown and
        /// enabled, and every question or answer label a handler can show is hidden. Hidden buttons
        /// are re-enabled here, except btnYYYes and btnYYNo, which btnYYes_Click re-enables when it
        /// shows them.
        /// </summary>
        private void btnRestart_Click(object sender, EventArgs e) {
            btnYes.Visible = true;
            btnNo.Visible = true;
            btnYes.Enabled = true;
            btnNo.Enabled = true;
            btnNYes.Visible = false;
            btnNNo.Visible = false;
            btnNYes.Enabled = true;
            btnNNo.Enabled = true;
            btnNNYes.Visible = false;
            btnNNNo.Visible = false;
            btnNNYes.Enabled = true;
            btnNNNo.Enabled = true;
            btnYYes.Visible = false;
            btnYNo.Visible = false;
            btnYYes.Enabled = true;
            btnYNo.Enabled = true;
            lblYes.Visible = false;
            lblNo.Visible = false;
            lblNYes.Visible = false;
            lblYYYes.Visible = false;
            lblYYNo.Visible = false;
            lblNNo.Visible = false;
            lblNNYes.Visible = false;
            lblNNNo.Visible = false;
            lblYYYYes.Visible = false;
            lblYYNNYes.Visible = false;
            lblYYNYes.Visible = false;
            lblYYNYYes.Visible = false;
            lblYYNYNo.Visible = false;
            lblYYNNYes.Visible = false;
            lblYYNNo.Visible = false;
            lblYYNNNo.Visible = false;
            lblUseByte.Visible = false;
            lblUseShort.Visible = false;
            lblUseLongInteger.Visible = false;
            lblYNo.Visible = false;
            btnYYYes.Visible = false;
            btnYYNo.Visible = false;
            btnYYNYes.Visible = false;
            btnYYNNo.Visible = false;
            btnYYNYes.Enabled = true;
            btnYYNNo.Enabled = true;
            btnYYNYYes.Enabled = true;
            btnYYNYNo.Enabled = true;
            btnYYNYYes.Visible = false;
            btnYYNYNo.Visible = false;
            btnYYNYYes.Enabled = true;
            btnYYNYNo.Enabled = true;
            btnYYNNYes.Enabled = true;
            btnYYNNYes.Visible = false;
            btnYYNNNo.Enabled = true;
            btnYYNNNo.Visible = false;
            btnByte.Visible = false;
            btnShort.Visible = false;
            btnLongInteger.Visible = false;
            btnByte.Enabled = true;
            btnShort.Enabled = true;
            btnLongInteger.Enabled = true;
        }
        /// <summary>
        /// A value that is not true or false ends the non-digit branch with the String suggestion.
        /// </summary>
        private void btnNNNo_Click(object sender, EventArgs e) {
            btnNNYes.Visible = false;
            btnNNNo.Enabled = false;
            lblNNNo.Visible = true;
        }
        /// <summary>
        /// Digits that are not used in math end with the String suggestion.
        /// </summary>
        private void btnYNo_Click(object sender, EventArgs e) {
            lblYNo.Visible = true;
            btnYYes.Visible = false;
            btnYNo.Enabled = false;
        }
        /// <summary>
        /// A true or false value ends the branch with the Boolean suggestion.
        /// </summary>
        private void btnNNYes_Click(object sender, EventArgs e) {
            lblNNYes.Visible = true;
            btnNNNo.Visible = false;
            btnNNYes.Enabled = false;
            btnYYNo.Visible = false;
        }
        /// <summary>
        /// Yes to the first question shows the math question and both of its buttons, and hides No.
        /// </summary>
        private void btnYes_Click(object sender, EventArgs e) {
            lblYes.Visible = true;
            btnYYes.Visible = true;
            btnYNo.Visible = true;
            btnNo.Visible = false;
            btnYes.Enabled = false;
        }
        private void btnExit_Click(object sender, EventArgs e) {
            // This ends the whole application at once, not just this form.
            Environment.Exit(0);
        }
        /// <summary>
        /// A date or time ends the branch with the Date suggestion.
        /// </summary>
        private void btnNYes_Click(object sender, EventArgs e) {
            lblNYes.Visible = true;
            btnNYes.Enabled = false;
            btnNNo.Visible = false;
        }
        /// <summary>
        /// Opens the true or false question. Its buttons sit at the same positions as the currency
        /// buttons of the Yes branch, which works because only one branch is shown at a time.
        /// </summary>
        private void btnNNo_Click(object sender, EventArgs e) {
            lblNNo.Visible = true;
            btnNYes.Visible = false;
            btnNNo.Enabled = false;
            btnNNYes.Visible = true;
            btnNNNo.Visible = true;
        }
        /// <summary>
        /// Currency ends with the Decimal suggestion.
        /// </summary>
        private void btnYYYes_Click(object sender, EventArgs e) {
            lblYYYYes.Visible = true;
            btnYYYes.Enabled = false;
            btnYYNo.Visible = false;
        }
        /// <summary>
        /// Not currency leads to the division question, whose answers appear one row lower.
        /// </summary>
        private void btnYYNo_Click(object sender, EventArgs e) {
            lblYYNo.Visible = true;
            btnYYNo.Enabled = false;
            btnYYYes.Visible = false;
            btnYYNYes.Visible = true;
            btnYYNNo.Visible = true;
        }
        /// <summary>
        /// Not a division result leads to the question of whether the number has a decimal part.
        /// </summary>
        private void btnYYNNo_Click(object sender, EventArgs e) {
            lblYYNNo.Visible = true;
            btnYYNYes.Visible = false;
            btnYYNNo.Enabled = false;
            btnYYNNYes.Visible = true;
            btnYYNNNo.Visible = true;
            btnYYNNYes.Enabled = true;
            btnYYNNNo.Enabled = true;
        }
        /// <summary>
        /// A division result leads to the integer division question.
        /// </summary>
        private void btnYYNYes_Click(object sender, EventArgs e) {
            lblYYNYes.Visible = true;
            btnYYNYes.Enabled = false;
            btnYYNNo.Visible = false;
            btnYYNYYes.Visible = true;
            btnYYNYNo.Visible = true;
        }
        /// <summary>
        /// Integer division ends with the whole-number types.
        /// </summary>
        private void btnYYNYYes_Click(object sender, EventArgs e) {
            lblYYNYYes.Visible = true;
            btnYYNYYes.Enabled = false;
            btnYYNYNo.Visible = false;
        }
        /// <summary>
        /// Ordinary division ends with Single or Double.
        /// </summary>
        private void btnYYNYNo_Click(object sender, EventArgs e) {
            btnYYNYYes.Visible = false;
            btnYYNYNo.Enabled = false;
            lblYYNYNo.Visible = true;
        }
        /// <summary>
        /// A number with a decimal part gets the same Single or Double text, shown at the spot
        /// lblYYNYNo uses.
        /// </summary>
        private void btnYYNNYes_Click(object sender, EventArgs e) {
            btnYYNNYes.Enabled = false;
            btnYYNNNo.Visible = false;
            lblYYNNYes.Visible = true;
        }
        /// <summary>
        /// A whole number that is not a division result opens the size question with its three
        /// range buttons.
        /// </summary>
        private void btnYYNNNo_Click(object sender, EventArgs e) {
            btnYYNNNo.Enabled = false;
            btnYYNNYes.Visible = false;
            lblYYNNNo.Visible = true;
            btnByte.Visible = true;
            btnShort.Visible = true;
            btnLongInteger.Visible = true;
        }
        /// <summary>
        /// Up to 255 suggests Byte; the other two range buttons are hidden.
        /// </summary>
        private void btnByte_Click(object sender, EventArgs e) {
            lblUseByte.Visible = true;
            btnByte.Enabled = false;
            btnShort.Visible = false;
            btnLongInteger.Visible = false;
        }
        /// <summary>
        /// Values from 256 to 32767 pick this button; for example 300 is above 255 but within
        /// 32767, so Short is suggested.
        /// </summary>
        private void btnShort_Click(object sender, EventArgs e) {
            lblUseShort.Visible = true;
            btnShort.Enabled = false;
            btnByte.Visible = false;
            btnLongInteger.Visible = false;
        }
        /// <summary>
        /// 32768 or more suggests Long or Integer.
        /// </summary>
        private void btnLongInteger_Click(object sender, EventArgs e) {
            lblUseLongInteger.Visible = true;
            btnLongInteger.Enabled = false;
            btnByte.Visible = false;
            btnShort.Visible = false;
        }
    }
}
