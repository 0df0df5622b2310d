using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    partial class UnitDataCaptureScheduleForm
    {
        private class ComboItem< T >
        {
            public ComboItem()
            {
                Text = "";
                Value = default(T);
            }

            public ComboItem(string _text, T _value)
            {
                Text = _text;
                Value = _value;
            }
            public string Text
            {
                get; set;
            }

            public T Value
            {
                get; set;
            }
        }

        enum FieldType
        {
            Frequency,
            Date,
            Time,
            DayOfWeek,
            NthDayOfWeek,
            Month,
        }

        private Size cSize;
        private Size lSize;
        private Point cPos;
        private Point lPos;

        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        private void InitializeComponent()
        {
            this.checkEnable = new System.Windows.Forms.CheckBox();
            this.labelCaptureName = new System.Windows.Forms.Label();
            this.comboFrequency = new System.Windows.Forms.ComboBox();
            this.comboDayOfWeek = new System.Windows.Forms.ComboBox();
            this.labelFrequency = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.label3 = new System.Windows.Forms.Label();
            this.buttonCancel = new System.Windows.Forms.Button();
            this.buttonOK = new System.Windows.Forms.Button();
            this.timePicker = new System.Windows.Forms.DateTimePicker();
            this.datePicker = new System.Windows.Forms.DateTimePicker();
            this.comboWeekOfMonth = new System.Windows.Forms.ComboBox();
            this.label4 = new System.Windows.Forms.Label();
            this.panel1 = new System.Windows.Forms.Panel();
            this.comboMonth = new System.Windows.Forms.ComboBox();
            this.panel1.SuspendLayout();
            this.SuspendLayout();
            // 
            // checkEnable
            // 
            this.checkEnable.AutoSize = true;
            this.checkEnable.Location = new System.Drawing.Point(13, 58);
            this.checkEnable.Margin = new System.Windows.Forms.Padding(4);
            this.checkEnable.Name = "checkEnable";
            this.checkEnable.Size = new System.Drawing.Size(172, 20);
            this.checkEnable.TabIndex = 0;
            this.checkEnable.Text = "Schedule this capture";
            this.checkEnable.UseVisualStyleBackColor = true;
            this.checkEnable.CheckedChanged += new System.EventHandler(this.checkEnable_CheckedChanged);
            // 
            // labelCaptureName
            // 
            this.labelCaptureName.AutoSize = true;
            this.labelCaptureName.Font = new System.Drawing.Font("Verdana", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelCaptureName.Location = new System.Drawing.Point(13, 20);
            this.labelCaptureName.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.labelCaptureName.Name = "labelCaptureName";
            this.labelCaptureName.Size = new System.Drawing.Size(112, 16);
            this.labelCaptureName.TabIndex = 1;
            this.labelCaptureName.Text = "Capture Name";
            // 
            // comboFrequency
            // 
            this.comboFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboFrequency.FormattingEnabled = true;
            this.comboFrequency.Location = new System.Drawing.Point(118, 3);
            this.comboFrequency.Name = "comboFrequency";
            this.comboFrequency.Size = new System.Drawing.Size(206, 24);
            this.comboFrequency.TabIndex = 1;
            // 
            // comboDayOfWeek
            // 
            this.comboDayOfWeek.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboDayOfWeek.FormattingEnabled = true;
            this.comboDayOfWeek.Location = new System.Drawing.Point(175, 33);
            this.comboDayOfWeek.Name = "comboDayOfWeek";
            this.comboDayOfWeek.Size = new System.Drawing.Size(149, 24);
            this.comboDayOfWeek.TabIndex = 2;
            // 
            // labelFrequency
            // 
            this.labelFrequency.Location = new System.Drawing.Point(3, 6);
            this.labelFrequency.Name = "labelFrequency";
            this.labelFrequency.Size = new System.Drawing.Size(109, 21);
            this.labelFrequency.TabIndex = 5;
            this.labelFrequency.Text = "Frequency:";
            this.labelFrequency.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(8, 82);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(90, 16);
            this.label2.TabIndex = 6;
            this.label2.Text = "on";
            this.label2.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // label3
            // 
            this.label3.Location = new System.Drawing.Point(70, 112);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(42, 16);
            this.label3.TabIndex = 7;
            this.label3.Text = "at";
            this.label3.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // buttonCancel
            // 
            this.buttonCancel.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.buttonCancel.Location = new System.Drawing.Point(233, 266);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Size = new System.Drawing.Size(107, 28);
            this.buttonCancel.TabIndex = 5;
            this.buttonCancel.Text = "Cancel";
            this.buttonCancel.UseVisualStyleBackColor = true;
            this.buttonCancel.Click += new System.EventHandler(this.buttonCancel_Click);
            // 
            // buttonOK
            // 
            this.buttonOK.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.buttonOK.Location = new System.Drawing.Point(120, 266);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Size = new System.Drawing.Size(107, 28);
            this.buttonOK.TabIndex = 4;
            this.buttonOK.Text = "OK";
            this.buttonOK.UseVisualStyleBackColor = true;
            this.buttonOK.Click += new System.EventHandler(this.buttonOK_Click);
            // 
            // timePicker
            // 
            this.timePicker.CustomFormat = "h:mm tt";
            this.timePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom;
            this.timePicker.Location = new System.Drawing.Point(175, 63);
            this.timePicker.Name = "timePicker";
            this.timePicker.ShowUpDown = true;
            this.timePicker.Size = new System.Drawing.Size(149, 23);
            this.timePicker.TabIndex = 8;
            // 
            // datePicker
            // 
            this.datePicker.CustomFormat = "";
            this.datePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short;
            this.datePicker.Location = new System.Drawing.Point(175, 128);
            this.datePicker.Name = "datePicker";
            this.datePicker.Size = new System.Drawing.Size(149, 23);
            this.datePicker.TabIndex = 9;
            // 
            // comboWeekOfMonth
            // 
            this.comboWeekOfMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboWeekOfMonth.FormattingEnabled = true;
            this.comboWeekOfMonth.Location = new System.Drawing.Point(38, 55);
            this.comboWeekOfMonth.Name = "comboWeekOfMonth";
            this.comboWeekOfMonth.Size = new System.Drawing.Size(74, 24);
            this.comboWeekOfMonth.TabIndex = 10;
            // 
            // label4
            // 
            this.label4.Location = new System.Drawing.Point(104, 82);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(42, 16);
            this.label4.TabIndex = 11;
            this.label4.Text = "at";
            this.label4.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // panel1
            // 
            this.panel1.Controls.Add(this.comboMonth);
            this.panel1.Controls.Add(this.comboWeekOfMonth);
            this.panel1.Controls.Add(this.label4);
            this.panel1.Controls.Add(this.datePicker);
            this.panel1.Controls.Add(this.label3);
            this.panel1.Controls.Add(this.timePicker);
            this.panel1.Controls.Add(this.label2);
            this.panel1.Controls.Add(this.labelFrequency);
            this.panel1.Controls.Add(this.comboDayOfWeek);
            this.panel1.Controls.Add(this.comboFrequency);
            this.panel1.Location = new System.Drawing.Point(13, 94);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(327, 154);
            this.panel1.TabIndex = 12;
            // 
            // comboMonth
            // 
            this.comboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboMonth.FormattingEnabled = true;
            this.comboMonth.Location = new System.Drawing.Point(126, 65);
            this.comboMonth.Name = "comboMonth";
            this.comboMonth.Size = new System.Drawing.Size(74, 24);
            this.comboMonth.TabIndex = 12;
            // 
            // UnitDataCaptureScheduleForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(352, 306);
            this.Controls.Add(this.panel1);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Controls.Add(this.labelCaptureName);
            this.Controls.Add(this.checkEnable);
            this.DoubleBuffered = true;
            this.Font = new System.Drawing.Font("Verdana", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Margin = new System.Windows.Forms.Padding(4);
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "UnitDataCaptureScheduleForm";
            this.Text = "Capture Scheduling";
            this.Load += new System.EventHandler(this.UnitDataCaptureScheduleForm_Load);
            this.panel1.ResumeLayout(false);
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.CheckBox checkEnable;
        private System.Windows.Forms.Label labelCaptureName;
        private System.Windows.Forms.ComboBox comboFrequency;
        private System.Windows.Forms.ComboBox comboDayOfWeek;
        private System.Windows.Forms.Label labelFrequency;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label label3;
        private System.Windows.Forms.Button buttonCancel;
        private System.Windows.Forms.Button buttonOK;
        private System.Windows.Forms.DateTimePicker timePicker;
        private System.Windows.Forms.DateTimePicker datePicker;
        private System.Windows.Forms.ComboBox comboWeekOfMonth;
        private System.Windows.Forms.Label label4;
        private System.Windows.Forms.Panel panel1;
        private System.Windows.Forms.ComboBox comboMonth;

        private List<Tuple<string, FieldType>> Fields = new List<Tuple<string, FieldType>>();

        private List<Label> Labels;
    }
}
