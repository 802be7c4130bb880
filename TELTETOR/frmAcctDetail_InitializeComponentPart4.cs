/*
 * Lays out account, loan, buyer and vehicle detail controls, making most display boxes read-only
 * and routing their Enter events to shared handlers.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using System.Data.SqlClient;
using DataDynamics.ActiveReports;

namespace TELTETOR
{
	public partial class frmAcctDetail : System.Windows.Forms.Form
	{
		#region Windows Form Designer generated code
		
		private void InitializeComponentPart4()
		{
//			
//			label41
//			
			this.label41.Location = new System.Drawing.Point(9, 197);
			this.label41.Name = "label41";
			this.label41.Size = new System.Drawing.Size(126, 24);
			this.label41.TabIndex = 81;
			this.label41.Text = "Amt Past Due";
			this.label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtAmtPastDue
//			
			this.txtAmtPastDue.BackColor = System.Drawing.Color.Blue;
			this.txtAmtPastDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtAmtPastDue.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtAmtPastDue.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtAmtPastDue.ForeColor = System.Drawing.Color.White;
			this.txtAmtPastDue.Location = new System.Drawing.Point(141, 196);
			this.txtAmtPastDue.Name = "txtAmtPastDue";
			this.txtAmtPastDue.ReadOnly = true;
			this.txtAmtPastDue.Size = new System.Drawing.Size(136, 23);
			this.txtAmtPastDue.TabIndex = 80;
			this.txtAmtPastDue.TabStop = false;
			this.txtAmtPastDue.Text = "$0.00";
			this.txtAmtPastDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtAmtPastDue.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label19
//			
			this.label19.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label19.Location = new System.Drawing.Point(9, 168);
			this.label19.Name = "label19";
			this.label19.Size = new System.Drawing.Size(126, 24);
			this.label19.TabIndex = 79;
			this.label19.Text = "Final Payment";
			this.label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label17
//			
			this.label17.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label17.Location = new System.Drawing.Point(9, 136);
			this.label17.Name = "label17";
			this.label17.Size = new System.Drawing.Size(126, 24);
			this.label17.TabIndex = 78;
			this.label17.Text = "Payment";
			this.label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtPaymentFinalAmt
//			
			this.txtPaymentFinalAmt.BackColor = System.Drawing.Color.Blue;
			this.txtPaymentFinalAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtPaymentFinalAmt.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtPaymentFinalAmt.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtPaymentFinalAmt.ForeColor = System.Drawing.Color.White;
			this.txtPaymentFinalAmt.Location = new System.Drawing.Point(141, 167);
			this.txtPaymentFinalAmt.Name = "txtPaymentFinalAmt";
			this.txtPaymentFinalAmt.ReadOnly = true;
			this.txtPaymentFinalAmt.Size = new System.Drawing.Size(136, 23);
			this.txtPaymentFinalAmt.TabIndex = 77;
			this.txtPaymentFinalAmt.TabStop = false;
			this.txtPaymentFinalAmt.Text = "$0.00";
			this.txtPaymentFinalAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtPaymentFinalAmt.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			txtPaymentAmt
//			
			this.txtPaymentAmt.BackColor = System.Drawing.Color.Blue;
			this.txtPaymentAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtPaymentAmt.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtPaymentAmt.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtPaymentAmt.ForeColor = System.Drawing.Color.White;
			this.txtPaymentAmt.Location = new System.Drawing.Point(141, 138);
			this.txtPaymentAmt.Name = "txtPaymentAmt";
			this.txtPaymentAmt.ReadOnly = true;
			this.txtPaymentAmt.Size = new System.Drawing.Size(136, 23);
			this.txtPaymentAmt.TabIndex = 76;
			this.txtPaymentAmt.TabStop = false;
			this.txtPaymentAmt.Text = "$0.00";
			this.txtPaymentAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtPaymentAmt.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			cmdAcctStatus
//			
			this.cmdAcctStatus.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdAcctStatus.FlatAppearance.BorderSize = 0;
			this.cmdAcctStatus.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdAcctStatus.ForeColor = System.Drawing.Color.Blue;
			this.cmdAcctStatus.Location = new System.Drawing.Point(9, 19);
			this.cmdAcctStatus.Margin = new System.Windows.Forms.Padding(0);
			this.cmdAcctStatus.Name = "cmdAcctStatus";
			this.cmdAcctStatus.Size = new System.Drawing.Size(129, 24);
			this.cmdAcctStatus.TabIndex = 75;
			this.cmdAcctStatus.Text = "Account Status";
			this.cmdAcctStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.cmdAcctStatus.Click += new System.EventHandler(this.cmdAcctStatus_Click);
			
//			
//			txtAcctStatus
//			
			this.txtAcctStatus.BackColor = System.Drawing.Color.Blue;
			this.txtAcctStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtAcctStatus.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtAcctStatus.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtAcctStatus.ForeColor = System.Drawing.Color.White;
			this.txtAcctStatus.Location = new System.Drawing.Point(141, 20);
			this.txtAcctStatus.Name = "txtAcctStatus";
			this.txtAcctStatus.ReadOnly = true;
			this.txtAcctStatus.Size = new System.Drawing.Size(136, 23);
			this.txtAcctStatus.TabIndex = 74;
			this.txtAcctStatus.TabStop = false;
			this.txtAcctStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtAcctStatus.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			txtNextDueDate
//			
			this.txtNextDueDate.BackColor = System.Drawing.Color.Blue;
			this.txtNextDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtNextDueDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtNextDueDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtNextDueDate.ForeColor = System.Drawing.Color.White;
			this.txtNextDueDate.Location = new System.Drawing.Point(141, 341);
			this.txtNextDueDate.Name = "txtNextDueDate";
			this.txtNextDueDate.ReadOnly = true;
			this.txtNextDueDate.Size = new System.Drawing.Size(136, 23);
			this.txtNextDueDate.TabIndex = 27;
			this.txtNextDueDate.TabStop = false;
			this.txtNextDueDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtNextDueDate.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			txtFinalDueDate
//			
			this.txtFinalDueDate.BackColor = System.Drawing.Color.Blue;
			this.txtFinalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtFinalDueDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtFinalDueDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtFinalDueDate.ForeColor = System.Drawing.Color.White;
			this.txtFinalDueDate.Location = new System.Drawing.Point(141, 312);
			this.txtFinalDueDate.Name = "txtFinalDueDate";
			this.txtFinalDueDate.ReadOnly = true;
			this.txtFinalDueDate.Size = new System.Drawing.Size(136, 23);
			this.txtFinalDueDate.TabIndex = 26;
			this.txtFinalDueDate.TabStop = false;
			this.txtFinalDueDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtFinalDueDate.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			txtPreviousPmtDate
//			
			this.txtPreviousPmtDate.BackColor = System.Drawing.Color.Blue;
			this.txtPreviousPmtDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtPreviousPmtDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtPreviousPmtDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtPreviousPmtDate.ForeColor = System.Drawing.Color.White;
			this.txtPreviousPmtDate.Location = new System.Drawing.Point(141, 283);
			this.txtPreviousPmtDate.Name = "txtPreviousPmtDate";
			this.txtPreviousPmtDate.ReadOnly = true;
			this.txtPreviousPmtDate.Size = new System.Drawing.Size(136, 23);
			this.txtPreviousPmtDate.TabIndex = 25;
			this.txtPreviousPmtDate.TabStop = false;
			this.txtPreviousPmtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtPreviousPmtDate.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			txtFirstDueDate
//			
			this.txtFirstDueDate.BackColor = System.Drawing.Color.Blue;
			this.txtFirstDueDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtFirstDueDate.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtFirstDueDate.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtFirstDueDate.ForeColor = System.Drawing.Color.White;
			this.txtFirstDueDate.Location = new System.Drawing.Point(141, 254);
			this.txtFirstDueDate.Name = "txtFirstDueDate";
			this.txtFirstDueDate.ReadOnly = true;
			this.txtFirstDueDate.Size = new System.Drawing.Size(136, 23);
			this.txtFirstDueDate.TabIndex = 24;
			this.txtFirstDueDate.TabStop = false;
			this.txtFirstDueDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.txtFirstDueDate.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label13
//			
			this.label13.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label13.Location = new System.Drawing.Point(9, 341);
			this.label13.Name = "label13";
			this.label13.Size = new System.Drawing.Size(126, 24);
			this.label13.TabIndex = 19;
			this.label13.Text = "Next Due Date";
			this.label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label14
//			
			this.label14.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label14.Location = new System.Drawing.Point(9, 312);
			this.label14.Name = "label14";
			this.label14.Size = new System.Drawing.Size(126, 24);
			this.label14.TabIndex = 17;
			this.label14.Text = "Final Due Date";
			this.label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label15
//			
			this.label15.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label15.Location = new System.Drawing.Point(9, 283);
			this.label15.Name = "label15";
			this.label15.Size = new System.Drawing.Size(126, 24);
			this.label15.TabIndex = 15;
			this.label15.Text = "Prev Pmt Date";
			this.label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label16
//			
			this.label16.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label16.Location = new System.Drawing.Point(9, 254);
			this.label16.Name = "label16";
			this.label16.Size = new System.Drawing.Size(126, 24);
			this.label16.TabIndex = 13;
			this.label16.Text = "First Due Date";
			this.label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label12
//			
			this.label12.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label12.Location = new System.Drawing.Point(9, 225);
			this.label12.Name = "label12";
			this.label12.Size = new System.Drawing.Size(126, 24);
			this.label12.TabIndex = 11;
			this.label12.Text = "Loan Date";
			this.label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label11
//			
			this.label11.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label11.Location = new System.Drawing.Point(9, 105);
			this.label11.Name = "label11";
			this.label11.Size = new System.Drawing.Size(126, 24);
			this.label11.TabIndex = 9;
			this.label11.Text = "Loan Term";
			this.label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label10
//			
			this.label10.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label10.Location = new System.Drawing.Point(9, 76);
			this.label10.Name = "label10";
			this.label10.Size = new System.Drawing.Size(126, 24);
			this.label10.TabIndex = 7;
			this.label10.Text = "Frequincy";
			this.label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			label9
//			
			this.label9.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label9.Location = new System.Drawing.Point(9, 47);
			this.label9.Name = "label9";
			this.label9.Size = new System.Drawing.Size(126, 24);
			this.label9.TabIndex = 5;
			this.label9.Text = "APR";
			this.label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			groupBox1
//			
			this.groupBox1.Anchor = ((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
						| System.Windows.Forms.AnchorStyles.Right);
			this.groupBox1.Controls.Add(this.txtBuyerEmailAddr);
			this.groupBox1.Controls.Add(this.label5);
			this.groupBox1.Controls.Add(this.txtBuyerWorkPh);
			this.groupBox1.Controls.Add(this.label7);
			this.groupBox1.Controls.Add(this.txtBuyerHomePh);
			this.groupBox1.Controls.Add(this.label8);
			this.groupBox1.Controls.Add(this.txtVehicleYMM);
			this.groupBox1.Controls.Add(this.label4);
			this.groupBox1.Controls.Add(this.txtCoBuyerFullName);
			this.groupBox1.Controls.Add(this.label3);
			this.groupBox1.Controls.Add(this.txtBuyerFullName);
			this.groupBox1.Controls.Add(this.label2);
			this.groupBox1.Controls.Add(this.txtAccountNumber);
			this.groupBox1.Controls.Add(this.Label1);
			this.groupBox1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.groupBox1.Location = new System.Drawing.Point(10, 6);
			this.groupBox1.Name = "groupBox1";
			this.groupBox1.Size = new System.Drawing.Size(811, 142);
			this.groupBox1.TabIndex = 0;
			this.groupBox1.TabStop = false;
			this.groupBox1.Text = "Account Information";
			
//			
//			txtBuyerEmailAddr
//			
			this.txtBuyerEmailAddr.BackColor = System.Drawing.Color.Blue;
			this.txtBuyerEmailAddr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtBuyerEmailAddr.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtBuyerEmailAddr.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtBuyerEmailAddr.ForeColor = System.Drawing.SystemColors.Window;
			this.txtBuyerEmailAddr.Location = new System.Drawing.Point(560, 108);
			this.txtBuyerEmailAddr.Name = "txtBuyerEmailAddr";
			this.txtBuyerEmailAddr.ReadOnly = true;
			this.txtBuyerEmailAddr.Size = new System.Drawing.Size(244, 23);
			this.txtBuyerEmailAddr.TabIndex = 14;
			this.txtBuyerEmailAddr.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label5
//			
			this.label5.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label5.Location = new System.Drawing.Point(409, 106);
			this.label5.Name = "label5";
			this.label5.Size = new System.Drawing.Size(145, 24);
			this.label5.TabIndex = 13;
			this.label5.Text = "Buyer E-Mail Addr";
			this.label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtBuyerWorkPh
//			
			this.txtBuyerWorkPh.BackColor = System.Drawing.Color.Blue;
			this.txtBuyerWorkPh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtBuyerWorkPh.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtBuyerWorkPh.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtBuyerWorkPh.ForeColor = System.Drawing.SystemColors.Window;
			this.txtBuyerWorkPh.Location = new System.Drawing.Point(560, 79);
			this.txtBuyerWorkPh.Name = "txtBuyerWorkPh";
			this.txtBuyerWorkPh.ReadOnly = true;
			this.txtBuyerWorkPh.Size = new System.Drawing.Size(244, 23);
			this.txtBuyerWorkPh.TabIndex = 12;
			this.txtBuyerWorkPh.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label7
//			
			this.label7.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label7.Location = new System.Drawing.Point(406, 77);
			this.label7.Name = "label7";
			this.label7.Size = new System.Drawing.Size(148, 24);
			this.label7.TabIndex = 11;
			this.label7.Text = "Buyer Work Ph #";
			this.label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtBuyerHomePh
//			
			this.txtBuyerHomePh.BackColor = System.Drawing.Color.Blue;
			this.txtBuyerHomePh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtBuyerHomePh.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtBuyerHomePh.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtBuyerHomePh.ForeColor = System.Drawing.SystemColors.Window;
			this.txtBuyerHomePh.Location = new System.Drawing.Point(560, 50);
			this.txtBuyerHomePh.Name = "txtBuyerHomePh";
			this.txtBuyerHomePh.ReadOnly = true;
			this.txtBuyerHomePh.Size = new System.Drawing.Size(244, 23);
			this.txtBuyerHomePh.TabIndex = 10;
			this.txtBuyerHomePh.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label8
//			
			this.label8.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label8.Location = new System.Drawing.Point(406, 48);
			this.label8.Name = "label8";
			this.label8.Size = new System.Drawing.Size(148, 24);
			this.label8.TabIndex = 9;
			this.label8.Text = "Buyer Home Ph #";
			this.label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtVehicleYMM
//			
			this.txtVehicleYMM.BackColor = System.Drawing.Color.Blue;
			this.txtVehicleYMM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehicleYMM.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtVehicleYMM.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehicleYMM.ForeColor = System.Drawing.SystemColors.Window;
			this.txtVehicleYMM.Location = new System.Drawing.Point(144, 108);
			this.txtVehicleYMM.Name = "txtVehicleYMM";
			this.txtVehicleYMM.ReadOnly = true;
			this.txtVehicleYMM.Size = new System.Drawing.Size(257, 23);
			this.txtVehicleYMM.TabIndex = 8;
			this.txtVehicleYMM.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label4
//			
			this.label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label4.Location = new System.Drawing.Point(6, 106);
			this.label4.Name = "label4";
			this.label4.Size = new System.Drawing.Size(132, 24);
			this.label4.TabIndex = 7;
			this.label4.Text = "Vehicle YMM";
			this.label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtCoBuyerFullName
//			
			this.txtCoBuyerFullName.BackColor = System.Drawing.Color.Blue;
			this.txtCoBuyerFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtCoBuyerFullName.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtCoBuyerFullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtCoBuyerFullName.ForeColor = System.Drawing.SystemColors.Window;
			this.txtCoBuyerFullName.Location = new System.Drawing.Point(144, 79);
			this.txtCoBuyerFullName.Name = "txtCoBuyerFullName";
			this.txtCoBuyerFullName.ReadOnly = true;
			this.txtCoBuyerFullName.Size = new System.Drawing.Size(257, 23);
			this.txtCoBuyerFullName.TabIndex = 6;
			this.txtCoBuyerFullName.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label3
//			
			this.label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label3.Location = new System.Drawing.Point(6, 77);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(132, 24);
			this.label3.TabIndex = 5;
			this.label3.Text = "Co-Buyer Name";
			this.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtBuyerFullName
//			
			this.txtBuyerFullName.BackColor = System.Drawing.Color.Blue;
			this.txtBuyerFullName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtBuyerFullName.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtBuyerFullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtBuyerFullName.ForeColor = System.Drawing.SystemColors.Window;
			this.txtBuyerFullName.Location = new System.Drawing.Point(144, 50);
			this.txtBuyerFullName.Name = "txtBuyerFullName";
			this.txtBuyerFullName.ReadOnly = true;
			this.txtBuyerFullName.Size = new System.Drawing.Size(257, 23);
			this.txtBuyerFullName.TabIndex = 4;
			this.txtBuyerFullName.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			label2
//			
			this.label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.label2.Location = new System.Drawing.Point(6, 48);
			this.label2.Name = "label2";
			this.label2.Size = new System.Drawing.Size(132, 24);
			this.label2.TabIndex = 3;
			this.label2.Text = "Buyer Name";
			this.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			txtAccountNumber
//			
			this.txtAccountNumber.BackColor = System.Drawing.Color.Blue;
			this.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtAccountNumber.Cursor = System.Windows.Forms.Cursors.Default;
			this.txtAccountNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtAccountNumber.ForeColor = System.Drawing.SystemColors.Window;
			this.txtAccountNumber.Location = new System.Drawing.Point(144, 21);
			this.txtAccountNumber.Name = "txtAccountNumber";
			this.txtAccountNumber.Size = new System.Drawing.Size(257, 23);
			this.txtAccountNumber.TabIndex = 2;
			this.txtAccountNumber.Enter += new System.EventHandler(this.BounceAccountDetails);
			
//			
//			Label1
//			
			this.Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label1.Location = new System.Drawing.Point(6, 19);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(132, 24);
			this.Label1.TabIndex = 1;
			this.Label1.Text = "Account Number";
			this.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			
//			
//			panel2
//			
			this.panel2.Dock = System.Windows.Forms.DockStyle.Top;
			this.panel2.Location = new System.Drawing.Point(0, 0);
			this.panel2.Name = "panel2";
			this.panel2.Size = new System.Drawing.Size(831, 26);
			this.panel2.TabIndex = 0;
			
//			
//			ultraTabPageControl2
//			
			this.ultraTabPageControl2.Controls.Add(this.utCustomer);
			this.ultraTabPageControl2.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabPageControl2.Name = "ultraTabPageControl2";
			this.ultraTabPageControl2.Padding = new System.Windows.Forms.Padding(5);
			this.ultraTabPageControl2.Size = new System.Drawing.Size(831, 582);
			
//			
//			utCustomer
//			
			this.utCustomer.BackColor = System.Drawing.Color.Blue;
			this.utCustomer.Controls.Add(this.ultraTabSharedControlsPage2);
			this.utCustomer.Controls.Add(this.ultraTabSharedControlsPage3);
			this.utCustomer.Controls.Add(this.UltraTabPageControl6);
			this.utCustomer.Controls.Add(this.UltraTabPageControl7);
			this.utCustomer.Dock = System.Windows.Forms.DockStyle.Fill;
			this.utCustomer.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.utCustomer.Location = new System.Drawing.Point(5, 5);
			this.utCustomer.Name = "utCustomer";
			this.utCustomer.SharedControlsPage = this.ultraTabSharedControlsPage2;
			this.utCustomer.Size = new System.Drawing.Size(821, 572);
			this.utCustomer.TabIndex = 1;
			this.utCustomer.TabLayoutStyle = Infragistics.Win.UltraWinTabs.TabLayoutStyle.SingleRowFixed;
			Infragistics.Win.UltraWinTabControl.UltraTab _UltraTab1 = new Infragistics.Win.UltraWinTabControl.UltraTab(true);
			Infragistics.Win.Appearance _Appearance2 = new Infragistics.Win.Appearance();
			Infragistics.Win.UltraWinTabControl.UltraTab _UltraTab2 = new Infragistics.Win.UltraWinTabControl.UltraTab();
			Infragistics.Win.Appearance _Appearance3 = new Infragistics.Win.Appearance();
			_Appearance2.Image = 1;
			_Appearance2.TextHAlign = Infragistics.Win.HAlign.Left;
			_Appearance2.TextVAlign = Infragistics.Win.VAlign.Middle;
			_UltraTab1.Appearance = _Appearance2;
			_UltraTab1.TabPage = this.UltraTabPageControl6;
			_UltraTab1.Text = "Buyer Information";
			_Appearance3.Image = 1;
			_Appearance3.TextHAlign = Infragistics.Win.HAlign.Left;
			_Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle;
			_UltraTab2.Appearance = _Appearance3;
			_UltraTab2.TabPage = this.UltraTabPageControl7;
			_UltraTab2.Text = "Co-Buyer Information";
			this.utCustomer.Tabs.AddRange(new Infragistics.Win.UltraWinTabControl.UltraTab[] {_UltraTab1, _UltraTab2});
			this.utCustomer.TabSize = new System.Drawing.Size(175, 0);
			
//			
//			ultraTabSharedControlsPage2
//			
			this.ultraTabSharedControlsPage2.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabSharedControlsPage2.Name = "ultraTabSharedControlsPage2";
			this.ultraTabSharedControlsPage2.Size = new System.Drawing.Size(817, 545);
			
//			
//			ultraTabSharedControlsPage3
//			
			this.ultraTabSharedControlsPage3.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabSharedControlsPage3.Name = "ultraTabSharedControlsPage3";
			this.ultraTabSharedControlsPage3.Size = new System.Drawing.Size(872, 490);
			
//			
//			ultraTabPageControl3
//			
			this.ultraTabPageControl3.Controls.Add(this.npVehicleInfo);
			this.ultraTabPageControl3.Location = new System.Drawing.Point(-10000, -10000);
			this.ultraTabPageControl3.Name = "ultraTabPageControl3";
			this.ultraTabPageControl3.Size = new System.Drawing.Size(831, 582);
			
//			
//			npVehicleInfo
//			
			this.npVehicleInfo.BackColor = System.Drawing.Color.Transparent;
			this.npVehicleInfo.CollapseButton = false;
			PureComponents.NicePanel.ContainerImage _ContainerImage4 = new PureComponents.NicePanel.ContainerImage();
			_ContainerImage4.Alignment = System.Drawing.ContentAlignment.BottomRight;
			_ContainerImage4.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_ContainerImage4.Image = null;
			_ContainerImage4.Size = PureComponents.NicePanel.ContainerImageSize.Normal;
			_ContainerImage4.Transparency = 50;
			this.npVehicleInfo.ContainerImage = _ContainerImage4;
			this.npVehicleInfo.ContextMenuButton = false;
			this.npVehicleInfo.Controls.Add(this.Panel24);
			this.npVehicleInfo.Controls.Add(this.Panel23);
			this.npVehicleInfo.Dock = System.Windows.Forms.DockStyle.Fill;
			PureComponents.NicePanel.HeaderImage _HeaderImage5 = new PureComponents.NicePanel.HeaderImage();
			_HeaderImage5.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_HeaderImage5.Image = null;
			this.npVehicleInfo.FooterImage = _HeaderImage5;
			this.npVehicleInfo.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
			this.npVehicleInfo.FooterVisible = false;
			this.npVehicleInfo.ForeColor = System.Drawing.Color.Black;
			PureComponents.NicePanel.HeaderImage _HeaderImage6 = new PureComponents.NicePanel.HeaderImage();
			_HeaderImage6.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_HeaderImage6.Image = null;
			this.npVehicleInfo.HeaderImage = _HeaderImage6;
			this.npVehicleInfo.HeaderText = "Vehicle Details";
			this.npVehicleInfo.IsExpanded = true;
			this.npVehicleInfo.Location = new System.Drawing.Point(0, 0);
			this.npVehicleInfo.Name = "npVehicleInfo";
			this.npVehicleInfo.OriginalFooterVisible = false;
			this.npVehicleInfo.OriginalHeight = 0;
			this.npVehicleInfo.Resizable = false;
			this.npVehicleInfo.Size = new System.Drawing.Size(831, 582);
			PureComponents.NicePanel.PanelStyle _PanelStyle10 = new PureComponents.NicePanel.PanelStyle();
			PureComponents.NicePanel.ContainerStyle _ContainerStyle7 = new PureComponents.NicePanel.ContainerStyle();
			_ContainerStyle7.BackColor = System.Drawing.Color.FromArgb((System.Byte) (224), (System.Byte) (224), (System.Byte) (224));
			_ContainerStyle7.BaseColor = System.Drawing.Color.Transparent;
			_ContainerStyle7.BorderColor = System.Drawing.Color.FromArgb((System.Byte) (1), (System.Byte) (45), (System.Byte) (150));
			_ContainerStyle7.BorderStyle = PureComponents.NicePanel.BorderStyle.InsetSoft;
			_ContainerStyle7.CaptionAlign = PureComponents.NicePanel.CaptionAlign.Left;
			_ContainerStyle7.FadeColor = System.Drawing.Color.FromArgb((System.Byte) (217), (System.Byte) (232), (System.Byte) (252));
			_ContainerStyle7.FillStyle = PureComponents.NicePanel.FillStyle.DiagonalBackward;
			_ContainerStyle7.FlashItemBackColor = System.Drawing.Color.Red;
			_ContainerStyle7.FocusItemBackColor = System.Drawing.Color.FromArgb((System.Byte) (255), (System.Byte) (255), (System.Byte) (128));
			_ContainerStyle7.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			_ContainerStyle7.ForeColor = System.Drawing.Color.Black;
			_ContainerStyle7.Shape = PureComponents.NicePanel.Shape.Square;
			_PanelStyle10.ContainerStyle = _ContainerStyle7;
			PureComponents.NicePanel.PanelHeaderStyle _PanelHeaderStyle8 = new PureComponents.NicePanel.PanelHeaderStyle();
			_PanelHeaderStyle8.BackColor = System.Drawing.Color.FromArgb((System.Byte) (9), (System.Byte) (42), (System.Byte) (127));
			_PanelHeaderStyle8.ButtonColor = System.Drawing.Color.FromArgb((System.Byte) (172), (System.Byte) (191), (System.Byte) (227));
			_PanelHeaderStyle8.FadeColor = System.Drawing.Color.FromArgb((System.Byte) (102), (System.Byte) (145), (System.Byte) (215));
			_PanelHeaderStyle8.FillStyle = PureComponents.NicePanel.FillStyle.VerticalFading;
			_PanelHeaderStyle8.FlashBackColor = System.Drawing.Color.FromArgb((System.Byte) (243), (System.Byte) (122), (System.Byte) (1));
			_PanelHeaderStyle8.FlashFadeColor = System.Drawing.Color.FromArgb((System.Byte) (255), (System.Byte) (215), (System.Byte) (159));
			_PanelHeaderStyle8.FlashForeColor = System.Drawing.Color.White;
			_PanelHeaderStyle8.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f);
			_PanelHeaderStyle8.ForeColor = System.Drawing.Color.FromArgb((System.Byte) (169), (System.Byte) (198), (System.Byte) (237));
			_PanelHeaderStyle8.Size = PureComponents.NicePanel.PanelHeaderSize.Normal;
			_PanelStyle10.FooterStyle = _PanelHeaderStyle8;
			PureComponents.NicePanel.PanelHeaderStyle _PanelHeaderStyle9 = new PureComponents.NicePanel.PanelHeaderStyle();
			_PanelHeaderStyle9.BackColor = System.Drawing.Color.Silver;
			_PanelHeaderStyle9.ButtonColor = System.Drawing.Color.FromArgb((System.Byte) (172), (System.Byte) (191), (System.Byte) (227));
			_PanelHeaderStyle9.FadeColor = System.Drawing.Color.FromArgb((System.Byte) (51), (System.Byte) (51), (System.Byte) (51));
			_PanelHeaderStyle9.FillStyle = PureComponents.NicePanel.FillStyle.HorizontalFading;
			_PanelHeaderStyle9.FlashBackColor = System.Drawing.Color.FromArgb((System.Byte) (243), (System.Byte) (122), (System.Byte) (1));
			_PanelHeaderStyle9.FlashFadeColor = System.Drawing.Color.FromArgb((System.Byte) (255), (System.Byte) (215), (System.Byte) (159));
			_PanelHeaderStyle9.FlashForeColor = System.Drawing.Color.White;
			_PanelHeaderStyle9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold);
			_PanelHeaderStyle9.ForeColor = System.Drawing.Color.FromArgb((System.Byte) (255), (System.Byte) (255), (System.Byte) (255));
			_PanelHeaderStyle9.Size = PureComponents.NicePanel.PanelHeaderSize.Large;
			_PanelStyle10.HeaderStyle = _PanelHeaderStyle9;
			this.npVehicleInfo.Style = _PanelStyle10;
			this.npVehicleInfo.TabIndex = 6;
			
//			
//			Panel24
//			
			this.Panel24.BackColor = System.Drawing.Color.FromArgb((System.Byte) (224), (System.Byte) (224), (System.Byte) (224));
			this.Panel24.Controls.Add(this.GroupBox9);
			this.Panel24.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel24.Location = new System.Drawing.Point(0, 24);
			this.Panel24.Name = "Panel24";
			this.Panel24.Size = new System.Drawing.Size(831, 558);
			this.Panel24.TabIndex = 1;
			
//			
//			GroupBox9
//			
			this.GroupBox9.Anchor = (((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
						| System.Windows.Forms.AnchorStyles.Left) 
						| System.Windows.Forms.AnchorStyles.Right);
			this.GroupBox9.Controls.Add(this.cmdInvDetails);
			this.GroupBox9.Controls.Add(this.Label126);
			this.GroupBox9.Controls.Add(this.Label130);
			this.GroupBox9.Controls.Add(this.Label131);
			this.GroupBox9.Controls.Add(this.txtVehDriveTrain);
			this.GroupBox9.Controls.Add(this.txtVehEngine);
			this.GroupBox9.Controls.Add(this.txtVehFueldType);
			this.GroupBox9.Controls.Add(this.Label132);
			this.GroupBox9.Controls.Add(this.Label133);
			this.GroupBox9.Controls.Add(this.Label134);
			this.GroupBox9.Controls.Add(this.Label135);
			this.GroupBox9.Controls.Add(this.txtVehTrans);
			this.GroupBox9.Controls.Add(this.txtVehCylinders);
			this.GroupBox9.Controls.Add(this.txtVehLicense);
			this.GroupBox9.Controls.Add(this.txtVehMileOut);
			this.GroupBox9.Controls.Add(this.Label127);
			this.GroupBox9.Controls.Add(this.Label128);
			this.GroupBox9.Controls.Add(this.Label129);
			this.GroupBox9.Controls.Add(this.txtVehTrimColor);
			this.GroupBox9.Controls.Add(this.txtVehExColor);
			this.GroupBox9.Controls.Add(this.txtVehBodyStyle);
			this.GroupBox9.Controls.Add(this.Label122);
			this.GroupBox9.Controls.Add(this.Label123);
			this.GroupBox9.Controls.Add(this.Label124);
			this.GroupBox9.Controls.Add(this.Label125);
			this.GroupBox9.Controls.Add(this.txtVehModel);
			this.GroupBox9.Controls.Add(this.txtVehMake);
			this.GroupBox9.Controls.Add(this.txtVehYear);
			this.GroupBox9.Controls.Add(this.txtVehVIN);
			this.GroupBox9.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.GroupBox9.Location = new System.Drawing.Point(10, 7);
			this.GroupBox9.Name = "GroupBox9";
			this.GroupBox9.Size = new System.Drawing.Size(811, 547);
			this.GroupBox9.TabIndex = 50;
			this.GroupBox9.TabStop = false;
			this.GroupBox9.Text = "Details";
			
//			
//			cmdInvDetails
//			
			this.cmdInvDetails.Cursor = System.Windows.Forms.Cursors.Hand;
			this.cmdInvDetails.FlatAppearance.BorderSize = 0;
			this.cmdInvDetails.FlatStyle = System.Windows.Forms.FlatStyle.Popup;
			this.cmdInvDetails.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.cmdInvDetails.ForeColor = System.Drawing.Color.Blue;
			this.cmdInvDetails.Image = global::TELTETOR.Properties.Resources.mc2_viper;
			this.cmdInvDetails.Location = new System.Drawing.Point(8, 361);
			this.cmdInvDetails.Margin = new System.Windows.Forms.Padding(0);
			this.cmdInvDetails.Name = "cmdInvDetails";
			this.cmdInvDetails.Size = new System.Drawing.Size(432, 50);
			this.cmdInvDetails.TabIndex = 74;
			this.cmdInvDetails.Text = "Vehicle Inventory Details";
			this.cmdInvDetails.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
			this.cmdInvDetails.Click += new System.EventHandler(this.cmdInvDetails_Click);
			
//			
//			Label126
//			
			this.Label126.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label126.Location = new System.Drawing.Point(288, 312);
			this.Label126.Name = "Label126";
			this.Label126.Size = new System.Drawing.Size(132, 24);
			this.Label126.TabIndex = 66;
			this.Label126.Text = "Drive Train";
			
//			
//			Label130
//			
			this.Label130.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label130.Location = new System.Drawing.Point(288, 264);
			this.Label130.Name = "Label130";
			this.Label130.Size = new System.Drawing.Size(124, 24);
			this.Label130.TabIndex = 65;
			this.Label130.Text = "Engine";
			
//			
//			Label131
//			
			this.Label131.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label131.Location = new System.Drawing.Point(288, 216);
			this.Label131.Name = "Label131";
			this.Label131.Size = new System.Drawing.Size(116, 24);
			this.Label131.TabIndex = 64;
			this.Label131.Text = "Fuel Type";
			
//			
//			txtVehDriveTrain
//			
			this.txtVehDriveTrain.BackColor = System.Drawing.Color.Blue;
			this.txtVehDriveTrain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehDriveTrain.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehDriveTrain.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehDriveTrain.ForeColor = System.Drawing.Color.White;
			this.txtVehDriveTrain.Location = new System.Drawing.Point(288, 336);
			this.txtVehDriveTrain.Name = "txtVehDriveTrain";
			this.txtVehDriveTrain.ReadOnly = true;
			this.txtVehDriveTrain.Size = new System.Drawing.Size(152, 22);
			this.txtVehDriveTrain.TabIndex = 63;
			this.txtVehDriveTrain.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehEngine
//			
			this.txtVehEngine.BackColor = System.Drawing.Color.Blue;
			this.txtVehEngine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehEngine.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehEngine.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehEngine.ForeColor = System.Drawing.Color.White;
			this.txtVehEngine.Location = new System.Drawing.Point(288, 288);
			this.txtVehEngine.Name = "txtVehEngine";
			this.txtVehEngine.ReadOnly = true;
			this.txtVehEngine.Size = new System.Drawing.Size(152, 22);
			this.txtVehEngine.TabIndex = 62;
			this.txtVehEngine.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehFueldType
//			
			this.txtVehFueldType.BackColor = System.Drawing.Color.Blue;
			this.txtVehFueldType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehFueldType.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehFueldType.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehFueldType.ForeColor = System.Drawing.Color.White;
			this.txtVehFueldType.Location = new System.Drawing.Point(288, 240);
			this.txtVehFueldType.Name = "txtVehFueldType";
			this.txtVehFueldType.ReadOnly = true;
			this.txtVehFueldType.Size = new System.Drawing.Size(152, 22);
			this.txtVehFueldType.TabIndex = 61;
			this.txtVehFueldType.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			Label132
//			
			this.Label132.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label132.Location = new System.Drawing.Point(288, 168);
			this.Label132.Name = "Label132";
			this.Label132.Size = new System.Drawing.Size(124, 24);
			this.Label132.TabIndex = 60;
			this.Label132.Text = "Transmission";
			
//			
//			Label133
//			
			this.Label133.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label133.Location = new System.Drawing.Point(288, 120);
			this.Label133.Name = "Label133";
			this.Label133.Size = new System.Drawing.Size(132, 24);
			this.Label133.TabIndex = 59;
			this.Label133.Text = "Cylinders";
			
//			
//			Label134
//			
			this.Label134.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label134.Location = new System.Drawing.Point(288, 72);
			this.Label134.Name = "Label134";
			this.Label134.Size = new System.Drawing.Size(124, 24);
			this.Label134.TabIndex = 58;
			this.Label134.Text = "License Plate #";
			
//			
//			Label135
//			
			this.Label135.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label135.Location = new System.Drawing.Point(288, 24);
			this.Label135.Name = "Label135";
			this.Label135.Size = new System.Drawing.Size(116, 24);
			this.Label135.TabIndex = 57;
			this.Label135.Text = "Mileage Out";
			
//			
//			txtVehTrans
//			
			this.txtVehTrans.BackColor = System.Drawing.Color.Blue;
			this.txtVehTrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehTrans.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehTrans.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehTrans.ForeColor = System.Drawing.Color.White;
			this.txtVehTrans.Location = new System.Drawing.Point(288, 192);
			this.txtVehTrans.Name = "txtVehTrans";
			this.txtVehTrans.ReadOnly = true;
			this.txtVehTrans.Size = new System.Drawing.Size(152, 22);
			this.txtVehTrans.TabIndex = 56;
			this.txtVehTrans.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehCylinders
//			
			this.txtVehCylinders.BackColor = System.Drawing.Color.Blue;
			this.txtVehCylinders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehCylinders.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehCylinders.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehCylinders.ForeColor = System.Drawing.Color.White;
			this.txtVehCylinders.Location = new System.Drawing.Point(288, 144);
			this.txtVehCylinders.Name = "txtVehCylinders";
			this.txtVehCylinders.ReadOnly = true;
			this.txtVehCylinders.Size = new System.Drawing.Size(152, 22);
			this.txtVehCylinders.TabIndex = 55;
			this.txtVehCylinders.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehLicense
//			
			this.txtVehLicense.BackColor = System.Drawing.Color.Blue;
			this.txtVehLicense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehLicense.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehLicense.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehLicense.ForeColor = System.Drawing.Color.White;
			this.txtVehLicense.Location = new System.Drawing.Point(288, 96);
			this.txtVehLicense.Name = "txtVehLicense";
			this.txtVehLicense.ReadOnly = true;
			this.txtVehLicense.Size = new System.Drawing.Size(152, 22);
			this.txtVehLicense.TabIndex = 54;
			this.txtVehLicense.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehMileOut
//			
			this.txtVehMileOut.BackColor = System.Drawing.Color.Blue;
			this.txtVehMileOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehMileOut.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehMileOut.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehMileOut.ForeColor = System.Drawing.Color.White;
			this.txtVehMileOut.Location = new System.Drawing.Point(288, 48);
			this.txtVehMileOut.Name = "txtVehMileOut";
			this.txtVehMileOut.ReadOnly = true;
			this.txtVehMileOut.Size = new System.Drawing.Size(152, 22);
			this.txtVehMileOut.TabIndex = 53;
			this.txtVehMileOut.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			Label127
//			
			this.Label127.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label127.Location = new System.Drawing.Point(8, 312);
			this.Label127.Name = "Label127";
			this.Label127.Size = new System.Drawing.Size(132, 24);
			this.Label127.TabIndex = 52;
			this.Label127.Text = "Trim Color";
			
//			
//			Label128
//			
			this.Label128.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label128.Location = new System.Drawing.Point(8, 264);
			this.Label128.Name = "Label128";
			this.Label128.Size = new System.Drawing.Size(124, 24);
			this.Label128.TabIndex = 51;
			this.Label128.Text = "Exterior Color";
			
//			
//			Label129
//			
			this.Label129.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label129.Location = new System.Drawing.Point(8, 216);
			this.Label129.Name = "Label129";
			this.Label129.Size = new System.Drawing.Size(116, 24);
			this.Label129.TabIndex = 50;
			this.Label129.Text = "Body Style";
			
//			
//			txtVehTrimColor
//			
			this.txtVehTrimColor.BackColor = System.Drawing.Color.Blue;
			this.txtVehTrimColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehTrimColor.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehTrimColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehTrimColor.ForeColor = System.Drawing.Color.White;
			this.txtVehTrimColor.Location = new System.Drawing.Point(8, 336);
			this.txtVehTrimColor.Name = "txtVehTrimColor";
			this.txtVehTrimColor.ReadOnly = true;
			this.txtVehTrimColor.Size = new System.Drawing.Size(256, 22);
			this.txtVehTrimColor.TabIndex = 48;
			this.txtVehTrimColor.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehExColor
//			
			this.txtVehExColor.BackColor = System.Drawing.Color.Blue;
			this.txtVehExColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehExColor.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehExColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehExColor.ForeColor = System.Drawing.Color.White;
			this.txtVehExColor.Location = new System.Drawing.Point(8, 288);
			this.txtVehExColor.Name = "txtVehExColor";
			this.txtVehExColor.ReadOnly = true;
			this.txtVehExColor.Size = new System.Drawing.Size(256, 22);
			this.txtVehExColor.TabIndex = 47;
			this.txtVehExColor.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehBodyStyle
//			
			this.txtVehBodyStyle.BackColor = System.Drawing.Color.Blue;
			this.txtVehBodyStyle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehBodyStyle.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehBodyStyle.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehBodyStyle.ForeColor = System.Drawing.Color.White;
			this.txtVehBodyStyle.Location = new System.Drawing.Point(8, 240);
			this.txtVehBodyStyle.Name = "txtVehBodyStyle";
			this.txtVehBodyStyle.ReadOnly = true;
			this.txtVehBodyStyle.Size = new System.Drawing.Size(256, 22);
			this.txtVehBodyStyle.TabIndex = 46;
			this.txtVehBodyStyle.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			Label122
//			
			this.Label122.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label122.Location = new System.Drawing.Point(8, 168);
			this.Label122.Name = "Label122";
			this.Label122.Size = new System.Drawing.Size(124, 24);
			this.Label122.TabIndex = 45;
			this.Label122.Text = "Model";
			
//			
//			Label123
//			
			this.Label123.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label123.Location = new System.Drawing.Point(8, 120);
			this.Label123.Name = "Label123";
			this.Label123.Size = new System.Drawing.Size(132, 24);
			this.Label123.TabIndex = 44;
			this.Label123.Text = "Make";
			
//			
//			Label124
//			
			this.Label124.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label124.Location = new System.Drawing.Point(8, 72);
			this.Label124.Name = "Label124";
			this.Label124.Size = new System.Drawing.Size(124, 24);
			this.Label124.TabIndex = 43;
			this.Label124.Text = "Year";
			
//			
//			Label125
//			
			this.Label125.Font = new System.Drawing.Font("Microsoft Sans Serif", 10.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.Label125.Location = new System.Drawing.Point(8, 24);
			this.Label125.Name = "Label125";
			this.Label125.Size = new System.Drawing.Size(116, 24);
			this.Label125.TabIndex = 42;
			this.Label125.Text = "VIN Number";
			
//			
//			txtVehModel
//			
			this.txtVehModel.BackColor = System.Drawing.Color.Blue;
			this.txtVehModel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehModel.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehModel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehModel.ForeColor = System.Drawing.Color.White;
			this.txtVehModel.Location = new System.Drawing.Point(8, 192);
			this.txtVehModel.Name = "txtVehModel";
			this.txtVehModel.ReadOnly = true;
			this.txtVehModel.Size = new System.Drawing.Size(256, 22);
			this.txtVehModel.TabIndex = 41;
			this.txtVehModel.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehMake
//			
			this.txtVehMake.BackColor = System.Drawing.Color.Blue;
			this.txtVehMake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehMake.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehMake.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehMake.ForeColor = System.Drawing.Color.White;
			this.txtVehMake.Location = new System.Drawing.Point(8, 144);
			this.txtVehMake.Name = "txtVehMake";
			this.txtVehMake.ReadOnly = true;
			this.txtVehMake.Size = new System.Drawing.Size(256, 22);
			this.txtVehMake.TabIndex = 40;
			this.txtVehMake.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehYear
//			
			this.txtVehYear.BackColor = System.Drawing.Color.Blue;
			this.txtVehYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehYear.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehYear.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehYear.ForeColor = System.Drawing.Color.White;
			this.txtVehYear.Location = new System.Drawing.Point(8, 96);
			this.txtVehYear.Name = "txtVehYear";
			this.txtVehYear.ReadOnly = true;
			this.txtVehYear.Size = new System.Drawing.Size(256, 22);
			this.txtVehYear.TabIndex = 39;
			this.txtVehYear.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			txtVehVIN
//			
			this.txtVehVIN.BackColor = System.Drawing.Color.Blue;
			this.txtVehVIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtVehVIN.Cursor = System.Windows.Forms.Cursors.Arrow;
			this.txtVehVIN.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (System.Byte) (0));
			this.txtVehVIN.ForeColor = System.Drawing.Color.White;
			this.txtVehVIN.Location = new System.Drawing.Point(8, 48);
			this.txtVehVIN.Name = "txtVehVIN";
			this.txtVehVIN.ReadOnly = true;
			this.txtVehVIN.Size = new System.Drawing.Size(256, 22);
			this.txtVehVIN.TabIndex = 38;
			this.txtVehVIN.Enter += new System.EventHandler(this.BounceVehicleDetails);
			
//			
//			Panel23
//			
			this.Panel23.Dock = System.Windows.Forms.DockStyle.Top;
			this.Panel23.Location = new System.Drawing.Point(0, 0);
			this.Panel23.Name = "Panel23";
			this.Panel23.Size = new System.Drawing.Size(831, 24);
			this.Panel23.TabIndex = 0;
			
//			
//			ultraTabPageControl4
//			
			this.ultraTabPageControl4.Controls.Add(this.npPayments);
			this.ultraTabPageControl4.Location = new System.Drawing.Point(1, 23);
			this.ultraTabPageControl4.Name = "ultraTabPageControl4";
			this.ultraTabPageControl4.Size = new System.Drawing.Size(831, 582);
			
//			
//			npPayments
//			
			this.npPayments.BackColor = System.Drawing.Color.Transparent;
			this.npPayments.CollapseButton = false;
			PureComponents.NicePanel.ContainerImage _ContainerImage11 = new PureComponents.NicePanel.ContainerImage();
			_ContainerImage11.Alignment = System.Drawing.ContentAlignment.BottomRight;
			_ContainerImage11.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_ContainerImage11.Image = null;
			_ContainerImage11.Size = PureComponents.NicePanel.ContainerImageSize.Normal;
			_ContainerImage11.Transparency = 50;
			this.npPayments.ContainerImage = _ContainerImage11;
			this.npPayments.ContextMenuButton = false;
			this.npPayments.Controls.Add(this.panel4);
			this.npPayments.Controls.Add(this.panel5);
			this.npPayments.Dock = System.Windows.Forms.DockStyle.Fill;
			PureComponents.NicePanel.HeaderImage _HeaderImage12 = new PureComponents.NicePanel.HeaderImage();
			_HeaderImage12.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_HeaderImage12.Image = null;
			this.npPayments.FooterImage = _HeaderImage12;
			this.npPayments.FooterText = "PureComponents NicePanel for .NET WinForms V1.0.";
			this.npPayments.FooterVisible = false;
			this.npPayments.ForeColor = System.Drawing.Color.Black;
			PureComponents.NicePanel.HeaderImage _HeaderImage13 = new PureComponents.NicePanel.HeaderImage();
			_HeaderImage13.ClipArt = PureComponents.NicePanel.ImageClipArt.None;
			_HeaderImage13.Image = null;
			this.npPayments.HeaderImage = _HeaderImage13;
			this.npPayments.HeaderText = "Payment History";
			this.npPayments.IsExpanded = true;
			this.npPayments.Location = new System.Drawing.Point(0, 0);
			this.npPayments.Name = "npPayments";
			this.npPayments.OriginalFooterVisible = false;
			this.npPayments.OriginalHeight = 0;
			this.npPayments.Resizable = false;
			this.npPayments.Size = new System.Drawing.Size(831, 582);
		}
		#endregion
	}
}
