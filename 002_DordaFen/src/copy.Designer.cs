using System;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DordaFen
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class copy : System.Windows.Forms.Form
    {
        private System.ComponentModel.IContainer components;

        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && this.components != null)
                    this.components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            this.Panel9 = new Panel();
            this.Button41 = new Button();
            this.GeneratedATLBL = new Label();
            this.DateBTWLBL = new Label();
            this.TittleLable = new Label();
            this.LinkLabel1 = new LinkLabel();
            this.ShoprintBtn = new Button();
            this.Button40 = new Button();
            this.MSTmpCombo = new ComboBox();
            this.Panel9.SuspendLayout();
            this.SuspendLayout();
            //Panel9
            this.Panel9.BackColor = Color.Gainsboro;
            this.Panel9.Controls.Add(this.Button41);
            this.Panel9.Controls.Add(this.GeneratedATLBL);
            this.Panel9.Controls.Add(this.DateBTWLBL);
            this.Panel9.Controls.Add(this.TittleLable);
            this.Panel9.Controls.Add(this.LinkLabel1);
            this.Panel9.Controls.Add(this.ShoprintBtn);
            this.Panel9.Controls.Add(this.Button40);
            this.Panel9.Controls.Add(this.MSTmpCombo);
            this.Panel9.Dock = DockStyle.Top;
            this.Panel9.Location = new Point(0, 0);
            this.Panel9.Name = "Panel9";
            this.Panel9.Size = new Size(1229, 38);
            this.Panel9.TabIndex = 6;
            //Button41
            this.Button41.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.Button41.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button41.FlatAppearance.BorderSize = 0;
            this.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button41.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button41.ForeColor = System.Drawing.Color.White;
            this.Button41.Location = new System.Drawing.Point(901, 9);
            this.Button41.Name = "Button41";
            this.Button41.Size = new System.Drawing.Size(69, 21);
            this.Button41.TabIndex = 391;
            this.Button41.Text = "Grid View";
            this.Button41.UseVisualStyleBackColor = false;

            //GeneratedATLBL
            this.GeneratedATLBL.AutoSize = true;
            this.GeneratedATLBL.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.GeneratedATLBL.Location = new System.Drawing.Point(234, 20);
            this.GeneratedATLBL.Name = "GeneratedATLBL";
            this.GeneratedATLBL.Size = new System.Drawing.Size(70, 13);
            this.GeneratedATLBL.TabIndex = 390;
            this.GeneratedATLBL.Text = "Generated At";

            //DateBTWLBL
            this.DateBTWLBL.AutoSize = true;
            this.DateBTWLBL.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.DateBTWLBL.Location = new System.Drawing.Point(3, 20);
            this.DateBTWLBL.Name = "DateBTWLBL";
            this.DateBTWLBL.Size = new System.Drawing.Size(75, 13);
            this.DateBTWLBL.TabIndex = 389;
            this.DateBTWLBL.Text = "Date Between";
            //TittleLable
            this.TittleLable.AutoSize = true;
            this.TittleLable.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.TittleLable.Location = new System.Drawing.Point(3, 4);
            this.TittleLable.Name = "TittleLable";
            this.TittleLable.Size = new System.Drawing.Size(36, 13);
            this.TittleLable.TabIndex = 388;
            this.TittleLable.Text = "Tittle";
            //LinkLabel1
            this.LinkLabel1.AutoSize = true;
            this.LinkLabel1.Location = new System.Drawing.Point(769, 12);
            this.LinkLabel1.Name = "LinkLabel1";
            this.LinkLabel1.Size = new System.Drawing.Size(45, 13);
            this.LinkLabel1.TabIndex = 387;
            this.LinkLabel1.TabStop = true;
            this.LinkLabel1.Text = "Settings";
            //ShoprintBtn
            this.ShoprintBtn.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.ShoprintBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.ShoprintBtn.FlatAppearance.BorderSize = 0;
            this.ShoprintBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive;
            this.ShoprintBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive;
            this.ShoprintBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.ShoprintBtn.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.ShoprintBtn.ForeColor = System.Drawing.Color.White;
            this.ShoprintBtn.Location = new System.Drawing.Point(830, 9);
            this.ShoprintBtn.Name = "ShoprintBtn";
            this.ShoprintBtn.Size = new System.Drawing.Size(69, 21);
            this.ShoprintBtn.TabIndex = 386;
            this.ShoprintBtn.Text = "Print View";
            this.ShoprintBtn.UseVisualStyleBackColor = false;
            //Button40
            this.Button40.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.Button40.FlatAppearance.BorderColor = System.Drawing.Color.Black;
            this.Button40.FlatAppearance.BorderSize = 0;
            this.Button40.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(((int)(((byte)(0)))), ((int)(((byte)(64)))), ((int)(((byte)(64)))));
            this.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.Button40.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Button40.ForeColor = System.Drawing.Color.White;
            this.Button40.Location = new System.Drawing.Point(516, 9);
            this.Button40.Name = "Button40";
            this.Button40.Size = new System.Drawing.Size(67, 21);
            this.Button40.TabIndex = 384;
            this.Button40.Text = "Template";
            this.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.Button40.UseVisualStyleBackColor = false;
            //MSTmpCombo
            this.MSTmpCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.MSTmpCombo.FormattingEnabled = true;
            this.MSTmpCombo.Location = new System.Drawing.Point(583, 9);
            this.MSTmpCombo.Name = "MSTmpCombo";
            this.MSTmpCombo.Size = new System.Drawing.Size(247, 21);
            this.MSTmpCombo.TabIndex = 383;
            //copy
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(1229, 468);
            this.Controls.Add(this.Panel9);
            this.Name = "copy";
            this.Text = "copy";
            this.Panel9.ResumeLayout(false);
            this.Panel9.PerformLayout();
            this.ResumeLayout(false);
        }

        private System.Windows.Forms.Panel _Panel9;

        internal virtual Panel Panel9
        {
            get { return _Panel9; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Panel9 = value; }
        }

        private System.Windows.Forms.Button _Button41;

        internal virtual Button Button41
        {
            get { return _Button41; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Button41 = value; }
        }

        private System.Windows.Forms.Label _GeneratedATLBL;

        internal virtual Label GeneratedATLBL
        {
            get { return _GeneratedATLBL; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _GeneratedATLBL = value; }
        }

        private System.Windows.Forms.Label _DateBTWLBL;

        internal virtual Label DateBTWLBL
        {
            get { return _DateBTWLBL; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _DateBTWLBL = value; }
        }

        private System.Windows.Forms.Label _TittleLable;

        internal virtual Label TittleLable
        {
            get { return _TittleLable; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _TittleLable = value; }
        }

        private System.Windows.Forms.LinkLabel _LinkLabel1;

        internal virtual LinkLabel LinkLabel1
        {
            get { return _LinkLabel1; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _LinkLabel1 = value; }
        }

        private System.Windows.Forms.Button _ShoprintBtn;

        internal virtual Button ShoprintBtn
        {
            get { return _ShoprintBtn; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value1 = ShoprintBtn_Click;
                Button eventArg = _ShoprintBtn;
                if (eventArg != null)
                    eventArg.Click -= value1;
                _ShoprintBtn = value;
                eventArg = _ShoprintBtn;
                if (eventArg != null)
                    eventArg.Click += value1;
            }
        }

        private System.Windows.Forms.Button _Button40;

        internal virtual Button Button40
        {
            get { return _Button40; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _Button40 = value; }
        }

        private System.Windows.Forms.ComboBox _MSTmpCombo;

        internal virtual ComboBox MSTmpCombo
        {
            get { return _MSTmpCombo; }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set { _MSTmpCombo = value; }
        }
    }
}
