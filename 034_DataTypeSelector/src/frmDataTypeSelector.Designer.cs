namespace DataTypeSelector {
    public partial class frmDataTypeSelector : System.Windows.Forms.Form {
        
        //Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing) {
            try {
                if (disposing && components != null) {
                    components.Dispose();
                }
            } finally {
                base.Dispose(disposing);
            }
        }

        private System.ComponentModel.IContainer components;

        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.lblStart = new System.Windows.Forms.Label();
            this.btnYes = new System.Windows.Forms.Button();
            this.btnNo = new System.Windows.Forms.Button();
            this.lblNo = new System.Windows.Forms.Label();
            this.btnNYes = new System.Windows.Forms.Button();
            this.btnNNo = new System.Windows.Forms.Button();
            this.lbl02Yes = new System.Windows.Forms.Label();
            this.lblNNo = new System.Windows.Forms.Label();
            this.btnNNYes = new System.Windows.Forms.Button();
            this.btnNNNo = new System.Windows.Forms.Button();
            this.lblNNNo = new System.Windows.Forms.Label();
            this.btnExit = new System.Windows.Forms.Button();
            this.btnRestart = new System.Windows.Forms.Button();
            this.lblYes = new System.Windows.Forms.Label();
            this.btnYYes = new System.Windows.Forms.Button();
            this.btnYNo = new System.Windows.Forms.Button();
            this.lblYYYes = new System.Windows.Forms.Label();
            this.lblYYNo = new System.Windows.Forms.Label();
            this.btnYYYes = new System.Windows.Forms.Button();
            this.btnYYNo = new System.Windows.Forms.Button();
            this.lblYYYYes = new System.Windows.Forms.Label();
            this.btnYYNYes = new System.Windows.Forms.Button();
            this.btnYYNNo = new System.Windows.Forms.Button();
            this.lblNYes = new System.Windows.Forms.Label();
            this.lblNNYes = new System.Windows.Forms.Label();
            this.lblYYNNYes = new System.Windows.Forms.Label();
            this.lblYYNYes = new System.Windows.Forms.Label();
            this.btnYYNYNo = new System.Windows.Forms.Button();
            this.btnYYNYYes = new System.Windows.Forms.Button();
            this.lblYYNYYes = new System.Windows.Forms.Label();
            this.lblYYNYNo = new System.Windows.Forms.Label();
            this.lblYYNNo = new System.Windows.Forms.Label();
            this.btnYYNNYes = new System.Windows.Forms.Button();
            this.btnYYNNNo = new System.Windows.Forms.Button();
            this.lblYYNNNo = new System.Windows.Forms.Label();
            this.btnByte = new System.Windows.Forms.Button();
            this.btnShort = new System.Windows.Forms.Button();
            this.btnLongInteger = new System.Windows.Forms.Button();
            this.lblUseByte = new System.Windows.Forms.Label();
            this.lblUseShort = new System.Windows.Forms.Label();
            this.lblUseLongInteger = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.lblYNo = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // lblStart
            // 
            this.lblStart.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblStart.Location = new System.Drawing.Point(12, 9);
            this.lblStart.Name = "lblStart";
            this.lblStart.Size = new System.Drawing.Size(292, 23);
            this.lblStart.TabIndex = 0;
            this.lblStart.Text = "Does the variable contain only digits?";
            // 
            // btnYes
            // 
            this.btnYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYes.Location = new System.Drawing.Point(14, 35);
            this.btnYes.Name = "btnYes";
            this.btnYes.Size = new System.Drawing.Size(75, 30);
            this.btnYes.TabIndex = 1;
            this.btnYes.Text = "Yes";
            this.btnYes.UseVisualStyleBackColor = true;
            this.btnYes.Click += new System.EventHandler(this.btnYes_Click);
            // 
            // btnNo
            // 
            this.btnNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnNo.Location = new System.Drawing.Point(116, 35);
            this.btnNo.Name = "btnNo";
            this.btnNo.Size = new System.Drawing.Size(75, 30);
            this.btnNo.TabIndex = 2;
            this.btnNo.Text = "No";
            this.btnNo.UseVisualStyleBackColor = true;
            this.btnNo.Click += new System.EventHandler(this.btnNo_Click);
            // 
            // lblNo
            // 
            this.lblNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblNo.Location = new System.Drawing.Point(35, 68);
            this.lblNo.Name = "lblNo";
            this.lblNo.Size = new System.Drawing.Size(303, 23);
            this.lblNo.TabIndex = 3;
            this.lblNo.Text = "Does the variable contain a date or time?";
            this.lblNo.Visible = false;
            // 
            // btnNYes
            // 
            this.btnNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnNYes.Location = new System.Drawing.Point(39, 94);
            this.btnNYes.Name = "btnNYes";
            this.btnNYes.Size = new System.Drawing.Size(75, 30);
            this.btnNYes.TabIndex = 1;
            this.btnNYes.Text = "Yes";
            this.btnNYes.UseVisualStyleBackColor = true;
            this.btnNYes.Visible = false;
            this.btnNYes.Click += new System.EventHandler(this.btnNYes_Click);
            // 
            // btnNNo
            // 
            this.btnNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnNNo.Location = new System.Drawing.Point(141, 94);
            this.btnNNo.Name = "btnNNo";
            this.btnNNo.Size = new System.Drawing.Size(75, 30);
            this.btnNNo.TabIndex = 2;
            this.btnNNo.Text = "No";
            this.btnNNo.UseVisualStyleBackColor = true;
            this.btnNNo.Visible = false;
            this.btnNNo.Click += new System.EventHandler(this.btnNNo_Click);
            // 
            // lbl02Yes
            // 
            this.lbl02Yes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lbl02Yes.Location = new System.Drawing.Point(71, 127);
            this.lbl02Yes.Name = "lbl02Yes";
            this.lbl02Yes.Size = new System.Drawing.Size(303, 23);
            this.lbl02Yes.TabIndex = 4;
            this.lbl02Yes.Text = "Use Date.";
            this.lbl02Yes.Visible = false;
            // 
            // lblNNo
            // 
            this.lblNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblNNo.Location = new System.Drawing.Point(129, 127);
            this.lblNNo.Name = "lblNNo";
            this.lblNNo.Size = new System.Drawing.Size(333, 23);
            this.lblNNo.TabIndex = 4;
            this.lblNNo.Text = "Does the variable store a True or False value?";
            this.lblNNo.Visible = false;
            // 
            // btnNNYes
            // 
            this.btnNNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnNNYes.Location = new System.Drawing.Point(75, 153);
            this.btnNNYes.Name = "btnNNYes";
            this.btnNNYes.Size = new System.Drawing.Size(75, 30);
            this.btnNNYes.TabIndex = 1;
            this.btnNNYes.Text = "Yes";
            this.btnNNYes.UseVisualStyleBackColor = true;
            this.btnNNYes.Visible = false;
            this.btnNNYes.Click += new System.EventHandler(this.btnNNYes_Click);
            // 
            // btnNNNo
            // 
            this.btnNNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnNNNo.Location = new System.Drawing.Point(177, 153);
            this.btnNNNo.Name = "btnNNNo";
            this.btnNNNo.Size = new System.Drawing.Size(75, 30);
            this.btnNNNo.TabIndex = 2;
            this.btnNNNo.Text = "No";
            this.btnNNNo.UseVisualStyleBackColor = true;
            this.btnNNNo.Visible = false;
            this.btnNNNo.Click += new System.EventHandler(this.btnNNNo_Click);
            // 
            // lblNNNo
            // 
            this.lblNNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblNNNo.Location = new System.Drawing.Point(228, 186);
            this.lblNNNo.Name = "lblNNNo";
            this.lblNNNo.Size = new System.Drawing.Size(109, 23);
            this.lblNNNo.TabIndex = 4;
            this.lblNNNo.Text = "Use String.";
            this.lblNNNo.Visible = false;
            // 
            // btnExit
            // 
            this.btnExit.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnExit.Location = new System.Drawing.Point(505, 422);
            this.btnExit.Name = "btnExit";
            this.btnExit.Size = new System.Drawing.Size(75, 30);
            this.btnExit.TabIndex = 2;
            this.btnExit.Text = "E&xit";
            this.btnExit.UseVisualStyleBackColor = true;
            this.btnExit.Click += new System.EventHandler(this.btnExit_Click);
            // 
            // btnRestart
            // 
            this.btnRestart.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnRestart.Location = new System.Drawing.Point(424, 422);
            this.btnRestart.Name = "btnRestart";
            this.btnRestart.Size = new System.Drawing.Size(75, 30);
            this.btnRestart.TabIndex = 2;
            this.btnRestart.Text = "&Restart";
            this.btnRestart.UseVisualStyleBackColor = true;
            this.btnRestart.Click += new System.EventHandler(this.btnRestart_Click);
            // 
            // lblYes
            // 
            this.lblYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYes.Location = new System.Drawing.Point(35, 68);
            this.lblYes.Name = "lblYes";
            this.lblYes.Size = new System.Drawing.Size(377, 23);
            this.lblYes.TabIndex = 3;
            this.lblYes.Text = "Is the variable used for a mathematical operation?";
            this.lblYes.Visible = false;
            // 
            // btnYYes
            // 
            this.btnYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYes.Location = new System.Drawing.Point(39, 94);
            this.btnYYes.Name = "btnYYes";
            this.btnYYes.Size = new System.Drawing.Size(75, 30);
            this.btnYYes.TabIndex = 1;
            this.btnYYes.Text = "Yes";
            this.btnYYes.UseVisualStyleBackColor = true;
            this.btnYYes.Visible = false;
            this.btnYYes.Click += new System.EventHandler(this.btnYYes_Click);
            // 
            // btnYNo
            // 
            this.btnYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYNo.Location = new System.Drawing.Point(141, 94);
            this.btnYNo.Name = "btnYNo";
            this.btnYNo.Size = new System.Drawing.Size(75, 30);
            this.btnYNo.TabIndex = 2;
            this.btnYNo.Text = "No";
            this.btnYNo.UseVisualStyleBackColor = true;
            this.btnYNo.Visible = false;
            this.btnYNo.Click += new System.EventHandler(this.btnYNo_Click);
            // 
            // lblYYYes
            // 
            this.lblYYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYYes.Location = new System.Drawing.Point(71, 127);
            this.lblYYYes.Name = "lblYYYes";
            this.lblYYYes.Size = new System.Drawing.Size(333, 23);
            this.lblYYYes.TabIndex = 4;
            this.lblYYYes.Text = "Does the variable store currency?";
            this.lblYYYes.Visible = false;
            // 
            // lblYYNo
            // 
            this.lblYYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNo.Location = new System.Drawing.Point(101, 186);
            this.lblYYNo.Name = "lblYYNo";
            this.lblYYNo.Size = new System.Drawing.Size(391, 23);
            this.lblYYNo.TabIndex = 4;
            this.lblYYNo.Text = "Does variable store the result of a division problem?";
            this.lblYYNo.Visible = false;
            // 
            // btnYYYes
            // 
            this.btnYYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYYes.Location = new System.Drawing.Point(75, 153);
            this.btnYYYes.Name = "btnYYYes";
            this.btnYYYes.Size = new System.Drawing.Size(75, 30);
            this.btnYYYes.TabIndex = 1;
            this.btnYYYes.Text = "Yes";
            this.btnYYYes.UseVisualStyleBackColor = true;
            this.btnYYYes.Visible = false;
            this.btnYYYes.Click += new System.EventHandler(this.btnYYYes_Click);
            // 
            // btnYYNo
            // 
            this.btnYYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNo.Location = new System.Drawing.Point(177, 153);
            this.btnYYNo.Name = "btnYYNo";
            this.btnYYNo.Size = new System.Drawing.Size(75, 30);
            this.btnYYNo.TabIndex = 2;
            this.btnYYNo.Text = "No";
            this.btnYYNo.UseVisualStyleBackColor = true;
            this.btnYYNo.Visible = false;
            this.btnYYNo.Click += new System.EventHandler(this.btnYYNo_Click);
            // 
            // lblYYYYes
            // 
            this.lblYYYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYYYes.Location = new System.Drawing.Point(101, 186);
            this.lblYYYYes.Name = "lblYYYYes";
            this.lblYYYYes.Size = new System.Drawing.Size(115, 23);
            this.lblYYYYes.TabIndex = 4;
            this.lblYYYYes.Text = "Use Decimal.";
            this.lblYYYYes.Visible = false;
            // 
            // btnYYNYes
            // 
            this.btnYYNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNYes.Location = new System.Drawing.Point(105, 212);
            this.btnYYNYes.Name = "btnYYNYes";
            this.btnYYNYes.Size = new System.Drawing.Size(75, 30);
            this.btnYYNYes.TabIndex = 5;
            this.btnYYNYes.Text = "Yes";
            this.btnYYNYes.UseVisualStyleBackColor = true;
            this.btnYYNYes.Visible = false;
            this.btnYYNYes.Click += new System.EventHandler(this.btnYYNYes_Click);
            // 
            // btnYYNNo
            // 
            this.btnYYNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNNo.Location = new System.Drawing.Point(218, 212);
            this.btnYYNNo.Name = "btnYYNNo";
            this.btnYYNNo.Size = new System.Drawing.Size(75, 30);
            this.btnYYNNo.TabIndex = 6;
            this.btnYYNNo.Text = "No";
            this.btnYYNNo.UseVisualStyleBackColor = true;
            this.btnYYNNo.Visible = false;
            this.btnYYNNo.Click += new System.EventHandler(this.btnYYNNo_Click);
            // 
            // lblNYes
            // 
            this.lblNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblNYes.Location = new System.Drawing.Point(71, 127);
            this.lblNYes.Name = "lblNYes";
            this.lblNYes.Size = new System.Drawing.Size(115, 23);
            this.lblNYes.TabIndex = 7;
            this.lblNYes.Text = "Use Date";
            this.lblNYes.Visible = false;
            // 
            // lblNNYes
            // 
            this.lblNNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblNNYes.Location = new System.Drawing.Point(96, 186);
            this.lblNNYes.Name = "lblNNYes";
            this.lblNNYes.Size = new System.Drawing.Size(115, 23);
            this.lblNNYes.TabIndex = 8;
            this.lblNNYes.Text = "Use Boolean.";
            this.lblNNYes.Visible = false;
            // 
            // lblYYNNYes
            // 
            this.lblYYNNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNNYes.Location = new System.Drawing.Point(139, 304);
            this.lblYYNNYes.Name = "lblYYNNYes";
            this.lblYYNNYes.Size = new System.Drawing.Size(190, 23);
            this.lblYYNNYes.TabIndex = 9;
            this.lblYYNNYes.Text = "Use Single or Double.";
            this.lblYYNNYes.Visible = false;
            // 
            // lblYYNYes
            // 
            this.lblYYNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNYes.Location = new System.Drawing.Point(130, 245);
            this.lblYYNYes.Name = "lblYYNYes";
            this.lblYYNYes.Size = new System.Drawing.Size(172, 23);
            this.lblYYNYes.TabIndex = 10;
            this.lblYYNYes.Text = "Is it integer division (\\)?";
            this.lblYYNYes.Visible = false;
            // 
            // btnYYNYNo
            // 
            this.btnYYNYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNYNo.Location = new System.Drawing.Point(236, 271);
            this.btnYYNYNo.Name = "btnYYNYNo";
            this.btnYYNYNo.Size = new System.Drawing.Size(75, 30);
            this.btnYYNYNo.TabIndex = 12;
            this.btnYYNYNo.Text = "No";
            this.btnYYNYNo.UseVisualStyleBackColor = true;
            this.btnYYNYNo.Visible = false;
            this.btnYYNYNo.Click += new System.EventHandler(this.btnYYNYNo_Click);
            // 
            // btnYYNYYes
            // 
            this.btnYYNYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNYYes.Location = new System.Drawing.Point(134, 271);
            this.btnYYNYYes.Name = "btnYYNYYes";
            this.btnYYNYYes.Size = new System.Drawing.Size(75, 30);
            this.btnYYNYYes.TabIndex = 11;
            this.btnYYNYYes.Text = "Yes";
            this.btnYYNYYes.UseVisualStyleBackColor = true;
            this.btnYYNYYes.Visible = false;
            this.btnYYNYYes.Click += new System.EventHandler(this.btnYYNYYes_Click);
            // 
            // lblYYNYYes
            // 
            this.lblYYNYYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNYYes.Location = new System.Drawing.Point(139, 304);
            this.lblYYNYYes.Name = "lblYYNYYes";
            this.lblYYNYYes.Size = new System.Drawing.Size(284, 23);
            this.lblYYNYYes.TabIndex = 13;
            this.lblYYNYYes.Text = "Use Byte, Short, Long or Integer.";
            this.lblYYNYYes.Visible = false;
            // 
            // lblYYNYNo
            // 
            this.lblYYNYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNYNo.Location = new System.Drawing.Point(139, 304);
            this.lblYYNYNo.Name = "lblYYNYNo";
            this.lblYYNYNo.Size = new System.Drawing.Size(172, 23);
            this.lblYYNYNo.TabIndex = 14;
            this.lblYYNYNo.Text = "Use Single or Double.";
            this.lblYYNYNo.Visible = false;
            // 
            // lblYYNNo
            // 
            this.lblYYNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNNo.Location = new System.Drawing.Point(130, 245);
            this.lblYYNNo.Name = "lblYYNNo";
            this.lblYYNNo.Size = new System.Drawing.Size(288, 23);
            this.lblYYNNo.TabIndex = 15;
            this.lblYYNNo.Text = "Does it store a number with a decimal?";
            this.lblYYNNo.Visible = false;
            // 
            // btnYYNNYes
            // 
            this.btnYYNNYes.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNNYes.Location = new System.Drawing.Point(134, 271);
            this.btnYYNNYes.Name = "btnYYNNYes";
            this.btnYYNNYes.Size = new System.Drawing.Size(75, 30);
            this.btnYYNNYes.TabIndex = 16;
            this.btnYYNNYes.Text = "Yes";
            this.btnYYNNYes.UseVisualStyleBackColor = true;
            this.btnYYNNYes.Visible = false;
            this.btnYYNNYes.Click += new System.EventHandler(this.btnYYNNYes_Click);
            // 
            // btnYYNNNo
            // 
            this.btnYYNNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnYYNNNo.Location = new System.Drawing.Point(234, 271);
            this.btnYYNNNo.Name = "btnYYNNNo";
            this.btnYYNNNo.Size = new System.Drawing.Size(75, 30);
            this.btnYYNNNo.TabIndex = 17;
            this.btnYYNNNo.Text = "No";
            this.btnYYNNNo.UseVisualStyleBackColor = true;
            this.btnYYNNNo.Visible = false;
            this.btnYYNNNo.Click += new System.EventHandler(this.btnYYNNNo_Click);
            // 
            // lblYYNNNo
            // 
            this.lblYYNNNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYYNNNo.Location = new System.Drawing.Point(139, 304);
            this.lblYYNNNo.Name = "lblYYNNNo";
            this.lblYYNNNo.Size = new System.Drawing.Size(190, 23);
            this.lblYYNNNo.TabIndex = 18;
            this.lblYYNNNo.Text = "How large is the number?";
            this.lblYYNNNo.Visible = false;
            // 
            // btnByte
            // 
            this.btnByte.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnByte.Location = new System.Drawing.Point(166, 330);
            this.btnByte.Name = "btnByte";
            this.btnByte.Size = new System.Drawing.Size(91, 30);
            this.btnByte.TabIndex = 19;
            this.btnByte.Text = "<= 255";
            this.btnByte.UseVisualStyleBackColor = true;
            this.btnByte.Visible = false;
            this.btnByte.Click += new System.EventHandler(this.btnByte_Click);
            // 
            // btnShort
            // 
            this.btnShort.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnShort.Location = new System.Drawing.Point(269, 330);
            this.btnShort.Name = "btnShort";
            this.btnShort.Size = new System.Drawing.Size(91, 30);
            this.btnShort.TabIndex = 20;
            this.btnShort.Text = "<=32767";
            this.btnShort.UseVisualStyleBackColor = true;
            this.btnShort.Visible = false;
            this.btnShort.Click += new System.EventHandler(this.btnShort_Click);
            // 
            // btnLongInteger
            // 
            this.btnLongInteger.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.btnLongInteger.Location = new System.Drawing.Point(370, 330);
            this.btnLongInteger.Name = "btnLongInteger";
            this.btnLongInteger.Size = new System.Drawing.Size(91, 30);
            this.btnLongInteger.TabIndex = 21;
            this.btnLongInteger.Text = ">=32768";
            this.btnLongInteger.UseVisualStyleBackColor = true;
            this.btnLongInteger.Visible = false;
            this.btnLongInteger.Click += new System.EventHandler(this.btnLongInteger_Click);
            // 
            // lblUseByte
            // 
            this.lblUseByte.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblUseByte.Location = new System.Drawing.Point(162, 373);
            this.lblUseByte.Name = "lblUseByte";
            this.lblUseByte.Size = new System.Drawing.Size(190, 23);
            this.lblUseByte.TabIndex = 22;
            this.lblUseByte.Text = "Use Byte";
            this.lblUseByte.Visible = false;
            // 
            // lblUseShort
            // 
            this.lblUseShort.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblUseShort.Location = new System.Drawing.Point(264, 373);
            this.lblUseShort.Name = "lblUseShort";
            this.lblUseShort.Size = new System.Drawing.Size(190, 23);
            this.lblUseShort.TabIndex = 23;
            this.lblUseShort.Text = "Use Short";
            this.lblUseShort.Visible = false;
            // 
            // lblUseLongInteger
            // 
            this.lblUseLongInteger.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblUseLongInteger.Location = new System.Drawing.Point(365, 373);
            this.lblUseLongInteger.Name = "lblUseLongInteger";
            this.lblUseLongInteger.Size = new System.Drawing.Size(190, 23);
            this.lblUseLongInteger.TabIndex = 24;
            this.lblUseLongInteger.Text = "Use Long or Integer";
            this.lblUseLongInteger.Visible = false;
            // 
            // Label1
            // 
            this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.Label1.Location = new System.Drawing.Point(101, 186);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(115, 23);
            this.Label1.TabIndex = 25;
            this.Label1.Text = "Use Decimal.";
            this.Label1.Visible = false;
            // 
            // lblYNo
            // 
            this.lblYNo.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F);
            this.lblYNo.Location = new System.Drawing.Point(71, 127);
            this.lblYNo.Name = "lblYNo";
            this.lblYNo.Size = new System.Drawing.Size(115, 23);
            this.lblYNo.TabIndex = 26;
            this.lblYNo.Text = "Use String";
            this.lblYNo.Visible = false;
            // 
            // frmDataTypeSelector
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(592, 460);
            this.Controls.Add(this.lblYNo);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.lblUseLongInteger);
            this.Controls.Add(this.lblUseShort);
            this.Controls.Add(this.lblUseByte);
            this.Controls.Add(this.btnLongInteger);
            this.Controls.Add(this.btnShort);
            this.Controls.Add(this.btnByte);
            this.Controls.Add(this.lblYYNNNo);
            this.Controls.Add(this.btnYYNNNo);
            this.Controls.Add(this.btnYYNNYes);
            this.Controls.Add(this.lblYYNNo);
            this.Controls.Add(this.lblYYNYNo);
            this.Controls.Add(this.lblYYNYYes);
            this.Controls.Add(this.btnYYNYNo);
            this.Controls.Add(this.btnYYNYYes);
            this.Controls.Add(this.lblYYNYes);
            this.Controls.Add(this.lblYYNNYes);
            this.Controls.Add(this.lblNNYes);
            this.Controls.Add(this.lblNYes);
            this.Controls.Add(this.btnYYNNo);
            this.Controls.Add(this.btnYYNYes);
            this.Controls.Add(this.lblYYNo);
            this.Controls.Add(this.lblYYYes);
            this.Controls.Add(this.lblNNo);
            this.Controls.Add(this.lblYYYYes);
            this.Controls.Add(this.lblNNNo);
            this.Controls.Add(this.lbl02Yes);
            this.Controls.Add(this.lblYes);
            this.Controls.Add(this.lblNo);
            this.Controls.Add(this.btnRestart);
            this.Controls.Add(this.btnExit);
            this.Controls.Add(this.btnYYNo);
            this.Controls.Add(this.btnYYYes);
            this.Controls.Add(this.btnNNNo);
            this.Controls.Add(this.btnNNYes);
            this.Controls.Add(this.btnYNo);
            this.Controls.Add(this.btnYYes);
            this.Controls.Add(this.btnNNo);
            this.Controls.Add(this.btnNYes);
            this.Controls.Add(this.btnNo);
            this.Controls.Add(this.btnYes);
            this.Controls.Add(this.lblStart);
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "frmDataTypeSelector";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Data Type Selector";
            this.ResumeLayout(false);

        }
        internal System.Windows.Forms.Label lblStart;
        internal System.Windows.Forms.Button btnYes;
        internal System.Windows.Forms.Button btnNo;
        internal System.Windows.Forms.Label lblNo;
        internal System.Windows.Forms.Button btnNYes;
        internal System.Windows.Forms.Button btnNNo;
        internal System.Windows.Forms.Label lbl02Yes;
        internal System.Windows.Forms.Label lblNNo;
        internal System.Windows.Forms.Button btnNNYes;
        internal System.Windows.Forms.Button btnNNNo;
        internal System.Windows.Forms.Label lblNNNo;
        internal System.Windows.Forms.Button btnExit;
        internal System.Windows.Forms.Button btnRestart;
        internal System.Windows.Forms.Label lblYes;
        internal System.Windows.Forms.Button btnYYes;
        internal System.Windows.Forms.Button btnYNo;
        internal System.Windows.Forms.Label lblYYYes;
        internal System.Windows.Forms.Label lblYYNo;
        internal System.Windows.Forms.Button btnYYYes;
        internal System.Windows.Forms.Button btnYYNo;
        internal System.Windows.Forms.Label lblYYYYes;
        internal System.Windows.Forms.Button btnYYNYes;
        internal System.Windows.Forms.Button btnYYNNo;
        internal System.Windows.Forms.Label lblNYes;
        internal System.Windows.Forms.Label lblNNYes;
        internal System.Windows.Forms.Label lblYYNNYes;
        internal System.Windows.Forms.Label lblYYNYes;
        internal System.Windows.Forms.Button btnYYNYNo;
        internal System.Windows.Forms.Button btnYYNYYes;
        internal System.Windows.Forms.Label lblYYNYYes;
        internal System.Windows.Forms.Label lblYYNYNo;
        internal System.Windows.Forms.Label lblYYNNo;
        internal System.Windows.Forms.Button btnYYNNYes;
        internal System.Windows.Forms.Button btnYYNNNo;
        internal System.Windows.Forms.Label lblYYNNNo;
        internal System.Windows.Forms.Button btnByte;
        internal System.Windows.Forms.Button btnShort;
        internal System.Windows.Forms.Button btnLongInteger;
        internal System.Windows.Forms.Label lblUseByte;
        internal System.Windows.Forms.Label lblUseShort;
        internal System.Windows.Forms.Label lblUseLongInteger;
        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Label lblYNo;
    }
}
