/*
 * A WinForms user control for picking a month: twelve month buttons in a 3-by-4 table, with "<"
 * and ">" buttons to step one year and a middle button that shows the year and jumps back to the
 * load-time date. Two states are kept apart: SelectingDate is the browsed month, tinted light blue
 * through BackColor, and SelectedDate is the chosen month, drawn in blue text through ForeColor.
 * On Load the buttons are built, then both dates are set and the year is painted. Every later
 * click changes a date property and, for year moves, calls DisplayCalendar to relabel the buttons.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace CMS
{
    public class MonthSelector : UserControl
    {
        public event EventHandler SelectingDateChanged;
        public event EventHandler SelectedDateChanged;

        /// <summary>
        /// Taken once from DateTime.Now on Load, so "Current" returns to the load time, not to the
        /// time of the click.
        /// </summary>
        DateTime tempDate;
        DateTime selectingDate;
        DateTime selectedDate;

        Panel contentPnl;
        Button btnPre;
        Button btnNext;
        Button btnCurrent;
        Panel pnlContent;

        TableLayoutPanel tablePnl;
        TableLayoutPanel lastTablePnl;

        int ConWidth = 300;
        int ConHeight = 250;

        public DateTime SelectingDate
        {
            get
            {
                return selectingDate;
            }
            set
            {
                // The comparison covers the full DateTime including time, so setting an equal
                // value skips the repaint.
                if (value == selectingDate) return;

                selectingDate = value;

                for (int k = 0; k < 12; k++)
                {
                    (tablePnl.Controls[k] as Button).BackColor = Color.White;

                    // Tags hold boxed ints, so both sides are compared as strings, e.g. "3" ==
                    // "3".
                    if ((tablePnl.Controls[k] as Button).Tag != null &&
                        (tablePnl.Controls[k] as Button).Tag.ToString() == selectingDate.Month.ToString())
                    {
                        (tablePnl.Controls[k] as Button).BackColor = Color.LightBlue;
                    }
                }
            }
        }

        public DateTime SelectedDate
        {
            get
            {
                return selectedDate;
            }
            set
            {
                if (value == selectedDate) return;

                selectedDate = value;

                // This ignores the year, unlike DisplayCalendar, so a chosen month keeps blue text
                // until the year is redrawn.
                for (int k = 0; k < 12; k++)
                {
                    (tablePnl.Controls[k] as Button).ForeColor = Color.Black;

                    if ((tablePnl.Controls[k] as Button).Tag != null &&
                        (tablePnl.Controls[k] as Button).Tag.ToString() == selectedDate.Month.ToString())
                    {
                        (tablePnl.Controls[k] as Button).ForeColor = Color.Blue;
                    }
                }
            }
        }

        public MonthSelector()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            contentPnl = new System.Windows.Forms.Panel();
            btnNext = new System.Windows.Forms.Button();
            btnCurrent = new System.Windows.Forms.Button();
            btnPre = new System.Windows.Forms.Button();
            pnlContent = new System.Windows.Forms.Panel();
            contentPnl.SuspendLayout();
            this.SuspendLayout();
            // 
            // contentPnl
            // 
            contentPnl.Controls.Add(this.btnNext);
            contentPnl.Controls.Add(this.btnCurrent);
            contentPnl.Controls.Add(this.btnPre);
            contentPnl.Controls.Add(this.pnlContent);
            contentPnl.Dock = System.Windows.Forms.DockStyle.Fill;
            contentPnl.Location = new System.Drawing.Point(0, 0);
            contentPnl.Name = "contentPnl";
            contentPnl.Size = new System.Drawing.Size(400, 288);
            contentPnl.TabIndex = 0;
            // 
            // btnNext
            // 
            btnNext.Location = new System.Drawing.Point(168, 256);
            btnNext.Name = "btnNext";
            btnNext.Size = new System.Drawing.Size(32, 24);
            btnNext.TabIndex = 2;
            btnNext.Text = ">";
            btnNext.Click += new System.EventHandler(btnNext_Click);
            // 
            // btnCurrent
            // 
            btnCurrent.Location = new System.Drawing.Point(104, 256);
            btnCurrent.Name = "btnCurrent";
            btnCurrent.Size = new System.Drawing.Size(56, 24);
            btnCurrent.TabIndex = 1;
            btnCurrent.Text = "Current";
            btnCurrent.Click += new System.EventHandler(btnCurrent_Click);
            // 
            // btnPre
            // 
            btnPre.Location = new System.Drawing.Point(72, 256);
            btnPre.Name = "btnPre";
            btnPre.Size = new System.Drawing.Size(32, 24);
            btnPre.TabIndex = 0;
            btnPre.Text = "<";
            btnPre.Click += new System.EventHandler(btnPre_Click);
            // 
            // pnlContent
            // 
            pnlContent.Location = new System.Drawing.Point(0, 0);
            pnlContent.Name = "pnlContent";
            pnlContent.Size = new System.Drawing.Size(264, 232);
            pnlContent.TabIndex = 3;
            // 
            // MonthSelector
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(contentPnl);
            this.Name = "MonthSelector";
            this.Size = new System.Drawing.Size(400, 288);
            this.Load += new System.EventHandler(this.MonthSelector_Load);
            contentPnl.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #region Events Handle

        private void btnCurrent_Click(object sender, EventArgs e)
        {
            // If both dates already equal tempDate the setters return early, but DisplayCalendar
            // still relabels the year.
            SelectingDate = tempDate;
            SelectedDate = tempDate;
            DisplayCalendar(selectingDate);
        }

        private void btnPre_Click(object sender, EventArgs e)
        {
            // AddYears keeps the month, so the same button stays tinted; 29 February becomes 28
            // February.
            SelectingDate = selectingDate.AddYears(-1);
            DisplayCalendar(selectingDate);
        }

        private void btnNext_Click(object sender, EventArgs e)
        {
            SelectingDate = selectingDate.AddYears(1);
            DisplayCalendar(selectingDate);
        }

        private void MonthSelector_Load(object sender, EventArgs e)
        {
            tempDate = DateTime.Now;

            // The table must exist before SelectingDate is set, because its setter indexes
            // tablePnl.Controls[0..11].
            DrawControl();

            SelectingDate = tempDate;

            DisplayCalendar(SelectingDate);
        }

        private void monthButton_Click(object sender, EventArgs e)
        {
            // Tags are null until DisplayCalendar has run, so clicks before that are ignored.
            if ((sender as Button).Tag != null)
                DoMonthSelected(Convert.ToInt32((sender as Button).Tag));
        }

        #endregion

        #region Drawing

        private void DrawControl()
        {
            if (tablePnl == null)
                tablePnl = new TableLayoutPanel();

            tablePnl.ColumnCount = 3;
            tablePnl.RowCount = 4;
            tablePnl.AutoSize = true;

            tablePnl.Controls.Clear();
            this.contentPnl.Controls.Add(tablePnl);

            // Integer division gives 100 by 35 pixels per button (300/3 and 250/7).
            int width = ConWidth / 3;
            int height = ConHeight / 7;

            for (int i = 0; i < 12; i++)
            {
                Button b = new Button();
                b.Name = (i + 1).ToString();
                b.Width = width;
                b.Height = height;
                b.BackColor = Color.White;
                b.FlatStyle = FlatStyle.Flat;
                b.Location = new Point((i % 3) * width, (i / 3) * height);
                b.Click += new System.EventHandler(monthButton_Click);

                // The table places buttons by this cell; the Location above is overridden by the
                // layout.
                tablePnl.SetCellPosition(b, new TableLayoutPanelCellPosition(i % 3, i / 3));
                tablePnl.Controls.Add(b);
            }
        }

        #endregion

        #region Private Function

        private void DisplayCalendar(DateTime date)
        {
            // Clears all labels and blue text first so no earlier year's marks remain. BackColor
            // is left to the SelectingDate setter.
            for (int i = 0; i < 12; i++)
            {
                (tablePnl.Controls[i] as Button).Tag = null;
                (tablePnl.Controls[i] as Button).Text = string.Empty;
                (tablePnl.Controls[i] as Button).ForeColor = Color.Black;
            }

            btnCurrent.Text = selectingDate.Year.ToString();

            // Normalising to 1 January makes month start at 1, so the buttons get tags 1 to 12 in
            // table order.
            date = new DateTime(date.Year, 1, 1, 0, 0, 0);
            int month = date.Month;

            for (int i = 0; i < 12; i++)
            {
                (tablePnl.Controls[i] as Button).Tag = month;
                (tablePnl.Controls[i] as Button).Text = month.ToString();

                // Blue text is shown only when the selected date falls in the displayed year; e.g.
                // choosing March 2023 and moving to 2024 shows no blue.
                if ((tablePnl.Controls[i] as Button).Tag != null &&
                    (tablePnl.Controls[i] as Button).Tag.ToString() == SelectedDate.Month.ToString() &&
                    SelectedDate.Year == date.Year)
                {
                    (tablePnl.Controls[i] as Button).ForeColor = Color.Blue;
                }

                month += 1;
            }
        }

        private void DoMonthSelected(int month)
        {
            // The day is fixed to 1 so every month is valid. SelectedDate then copies this value,
            // and the year is unchanged, so no redraw is needed.
            SelectingDate = new DateTime(selectingDate.Year, month, 1, 23, 59, 59);
            SelectedDate = selectingDate;
        }

        #endregion
    }
}
