/*
 * Edits a capture schedule in a dialog. The constructors record the designer layout of the first
 * label/combo row as a template and take the initial name, enabled flag and schedule. Load fills
 * the combos and selects values from the schedule. VerifyControlStates then builds the Fields list
 * for the chosen frequency and stacks up to four label/control rows in the panel, and
 * VerifyOKEnabled uses Fields to colour those labels and gate the OK button. Every change handler
 * unhooks the change events while it rebuilds and hooks them again afterwards. OK writes the
 * control values back into the same schedule object, which is exposed with the enabled flag
 * through CaptureEnabled and CaptureSelectedSchedule.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using System.IO;
using System.Drawing;
using System.Globalization;

namespace VALREVEX
{
    public partial class UnitDataCaptureScheduleForm : Form
    {
        /// <summary>
        /// Vertical step between rows; row i is placed at the template Y plus i times this value.
        /// </summary>
        private int fieldHeightInterval;

        /// <summary>
        /// Matches the four labels in Labels; Fields is cut to this many rows, so a row index is
        /// always a valid label index.
        /// </summary>
        const int maxFields = 4;

        /// <summary>
        /// May be null until Load replaces it with a new Schedule; buttonOK_Click changes this
        /// object in place rather than creating another.
        /// </summary>
        private UnitCapture.Schedule m_Schedule;
        private bool m_Enabled;

        private List<ComboItem<UnitCapture.Schedule.FrequencyType>> itemsFrequency;
        private List<ComboItem<int>> itemsDayOfWeek, itemsWeekOfMonth, itemsHour;

        /// <summary>
        /// Captures the frequency combo and label geometry as the template for every row, so it
        /// must run after InitializeComponent.
        /// </summary>
        public UnitDataCaptureScheduleForm()
        {
            InitializeComponent();
            Labels = new List<Label> { labelFrequency, label2, label3, label4 };
            cSize = comboFrequency.Size;
            cPos = comboFrequency.Location;
            lSize = labelFrequency.Size;
            lPos = labelFrequency.Location;
            // Spreads the remaining panel height over the three gaps below the first row, e.g.
            // (154 - 3 - 24) / 3 = 42 with integer division, giving rows at Y 3, 45, 87 and 129.
            fieldHeightInterval = (panel1.Height - cPos.Y - cSize.Height) / (maxFields - 1);
        }

        /// <summary>
        /// A null schedule is allowed; Load replaces it with a default one.
        /// </summary>
        public UnitDataCaptureScheduleForm(string _name, bool _enabled, UnitCapture.Schedule _schedule = null)
            : this()
        {
            labelCaptureName.Text = _name;
            m_Enabled = _enabled;
            m_Schedule = _schedule;
        }

        private void UnitDataCaptureScheduleForm_Load(object sender, EventArgs e)
        {
            try
            {
                // Detaching first keeps the Checked and SelectedIndex assignments below from
                // firing handlers while the combos are still being filled.
                UnhookFormChangedEvents();

                if (m_Schedule == null)
                {
                    m_Schedule = new UnitCapture.Schedule();
                }
                checkEnable.Checked = m_Enabled;

                comboFrequency.Items.Clear();
                // Zip pairs the enum values in declaration order with the display names and stops
                // at the shorter list. Because SelectedIndex is later cast to and from
                // FrequencyType, each item's position has to equal its enum value.
                comboFrequency.Items.AddRange(
                        Enum.GetValues(typeof(UnitCapture.Schedule.FrequencyType)).
                        OfType<UnitCapture.Schedule.FrequencyType>().
                        Zip(new string[] { "Once", "Daily", "Weekly", "Monthly", "Yearly" }.ToList(), 
                            (f, d) => new ComboItem<UnitCapture.Schedule.FrequencyType>(d, f))
                        .ToArray()
                );
                comboDayOfWeek.Items.Clear();
                // DayNames starts at Sunday, so index 0 is Sunday and the stored DayOfWeek is this
                // zero-based index.
                comboDayOfWeek.Items.AddRange(
                        DateTimeFormatInfo.CurrentInfo.DayNames.Take(7).
                        Select(
                        (d, i) =>
                            new ComboItem<int>(d, i)).ToArray()
                );
                comboWeekOfMonth.Items.Clear();
                // Index 4 stands for "last", so WeekOfMonth ranges from 0 to 4.
                comboWeekOfMonth.Items.AddRange(new string[] { "first","second","third","fourth","last" }.
                        Select(
                        (w,i) =>
                            new ComboItem<int>(w, i)).ToArray()
                );
                comboMonth.Items.Clear();
                // MonthNames has a thirteenth, empty entry, which Take(12) drops; January is index
                // 0.
                comboMonth.Items.AddRange(
                        DateTimeFormatInfo.CurrentInfo.MonthNames.Take(12).
                        Select(
                        (m, i) =>
                            new ComboItem<int>(m, i)).ToArray()
                );

                List<ComboBox> comboBoxes = new List<ComboBox>();
                comboBoxes.Add(comboFrequency);
                comboBoxes.Add(comboDayOfWeek);
                comboBoxes.Add(comboWeekOfMonth);
                comboBoxes.Add(comboMonth);

                // Each combo shows ComboItem.Text, but the code reads positions through
                // SelectedIndex rather than the item values.
                foreach (ComboBox cb in comboBoxes)
                {
                    cb.DisplayMember = "Text";
                    cb.ValueMember = "Value";
                }

                // An out-of-range index or time throws and stops at that line, so the remaining
                // controls keep their defaults; the empty catch lets loading continue.
                try
                {
                    comboFrequency.SelectedIndex = (int)m_Schedule.Frequency;
                    comboDayOfWeek.SelectedIndex = m_Schedule.DayOfWeek;
                    comboWeekOfMonth.SelectedIndex = m_Schedule.WeekOfMonth;
                    comboMonth.SelectedIndex = m_Schedule.MonthOfYear;
                    timePicker.Value = m_Schedule.Time;
                    datePicker.Value = m_Schedule.Time;
                }
                catch { }

                // VerifyOKEnabled reads the Fields list that VerifyControlStates builds, so this
                // order is required.
                VerifyControlStates();
                VerifyOKEnabled();
            }
            catch { }
            finally
            {
                // Handlers are attached again even if filling the form failed.
                HookFormChangedEvents();
            }
        }

        /// <summary>
        /// Removing a handler that is not attached has no effect, so this can run any number of
        /// times.
        /// </summary>
        private void UnhookFormChangedEvents()
        {
            this.SuspendLayout();

            checkEnable.CheckedChanged -= checkEnable_CheckedChanged;
            comboFrequency.SelectedIndexChanged -= ComboChanged;
            comboDayOfWeek.SelectedIndexChanged -= ComboChanged;
            comboWeekOfMonth.SelectedIndexChanged -= ComboChanged;
            comboMonth.SelectedIndexChanged -= ComboChanged;

            this.ResumeLayout();
        }

        private void HookFormChangedEvents()
        {
            this.SuspendLayout();

            // Detaching first means each handler is attached once, even when this runs repeatedly;
            // otherwise each call would add another subscription.
            UnhookFormChangedEvents();

            checkEnable.CheckedChanged += checkEnable_CheckedChanged;
            comboFrequency.SelectedIndexChanged += ComboChanged;
            comboDayOfWeek.SelectedIndexChanged += ComboChanged;
            comboWeekOfMonth.SelectedIndexChanged += ComboChanged;
            comboMonth.SelectedIndexChanged += ComboChanged;

            this.ResumeLayout();
        }

        public bool CaptureEnabled
        {
            get
            {
                return m_Enabled;
            }
        }

        public UnitCapture.Schedule CaptureSelectedSchedule
        {
            get
            {
                return m_Schedule;
            }
        }

        /// <summary>
        /// Rebuilds the visible rows from the checkbox and frequency. Everything is hidden first,
        /// then only the controls for the current Fields are shown and moved into place.
        /// </summary>
        private void VerifyControlStates()
        {
            bool sce = checkEnable.Checked;
            bool isOnce = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Once;
            bool isDaily = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Daily;
            bool isWeekly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Weekly;
            bool isMonthly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Monthly;
            bool isYearly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Yearly;

            // Both pickers take the current culture's short patterns, and the fixed formats are
            // used only if reading the culture throws.
            datePicker.Format = timePicker.Format = DateTimePickerFormat.Custom;
            datePicker.ShowUpDown = false;
            try
            {
                timePicker.CustomFormat = DateTimeFormatInfo.CurrentInfo.ShortTimePattern;
            }
            catch
            {
                timePicker.CustomFormat = "h:mm tt";
            }
            try
            {
                datePicker.CustomFormat = DateTimeFormatInfo.CurrentInfo.ShortDatePattern;
            }
            catch
            {
                datePicker.CustomFormat = "MMM d, yyy";
            }

            // With the checkbox cleared this leaves every row hidden, because the method returns
            // right after.
            foreach (Control w in Labels.Concat<Control>(new List<Control> {
                comboFrequency,comboDayOfWeek,comboWeekOfMonth,datePicker,timePicker,comboMonth}))
            {
                w.Visible = w.Enabled = false;
            }

            if (!sce)
            {
                return;
            }

            // Fields is rebuilt only while the checkbox is set; otherwise it keeps its previous
            // contents, which VerifyOKEnabled reads only under its checkbox guard.
            Fields = new List<Tuple<string, FieldType>>() { Tuple.Create("Frequency:", FieldType.Frequency) };
            if (isOnce)
            {
                Fields.Add(Tuple.Create("on", FieldType.Date));
                Fields.Add(Tuple.Create("at", FieldType.Time));
            }
            else if (isDaily)
            {
                Fields.Add(Tuple.Create("at", FieldType.Time));
            }
            else if (isWeekly)
            {
                Fields.Add(Tuple.Create("every", FieldType.DayOfWeek));
                Fields.Add(Tuple.Create("at", FieldType.Time));
            }
            else if (isMonthly)
            {
                Fields.Add(Tuple.Create("on the", FieldType.NthDayOfWeek));
                Fields.Add(Tuple.Create("at", FieldType.Time));
            }
            else if (isYearly)
            {
                // Yearly gives four rows, exactly maxFields, so every label is used.
                Fields.Add(Tuple.Create("on the", FieldType.NthDayOfWeek));
                Fields.Add(Tuple.Create("of", FieldType.Month));
                Fields.Add(Tuple.Create("at", FieldType.Time));
            }

            int i = 0;
            // i is both the label index and the row number used for vertical placement.
            foreach (Tuple<string, FieldType> ft in Fields.Take<Tuple<string, FieldType>>(maxFields))
            {
                Control f = null;
                Label l = Labels[i];
                l.Text = ft.Item1;
                l.Size = lSize;
                l.Location = new Point(lPos.X, lPos.Y + fieldHeightInterval * i);
                l.Visible = l.Enabled = true;

                switch (ft.Item2)
                {
                    case FieldType.Frequency:
                        f = comboFrequency; break;
                    case FieldType.Date:
                        f = datePicker; break;
                    case FieldType.DayOfWeek:
                        f = comboDayOfWeek; break;
                    case FieldType.Month:
                        f = comboMonth; break;
                    case FieldType.Time:
                        f = timePicker; break;
                    case FieldType.NthDayOfWeek:
                        // Splits one row between two combos with a 4-pixel gap: for a template
                        // width of 206, (202 * 2) / 5 = 80 and (202 * 3) / 5 = 121, and the day
                        // combo starts at X + 84.
                        comboWeekOfMonth.Size = new Size((cSize.Width - 4) * 2 / 5, cSize.Height);
                        comboDayOfWeek.Size = new Size((cSize.Width - 4) * 3 / 5, cSize.Height);
                        comboWeekOfMonth.Location = new Point(cPos.X, cPos.Y + fieldHeightInterval * i);
                        comboDayOfWeek.Location = new Point(cPos.X + comboWeekOfMonth.Width+4, cPos.Y + fieldHeightInterval * i);
                        comboWeekOfMonth.Visible = comboDayOfWeek.Visible = comboWeekOfMonth.Enabled = comboDayOfWeek.Enabled = true;
                        break;
                    default:
                        break;
                }
                // f stays null for NthDayOfWeek, whose two combos are placed above.
                if (f != null)
                {
                    f.Size = cSize;
                    f.Location = new Point(cPos.X, cPos.Y + fieldHeightInterval * i);
                    f.Visible = f.Enabled = true;
                }
                i++;
            }
        }

        /// <summary>
        /// Checks that each selection needed by the current frequency is inside its combo's range,
        /// colours the matching row labels black or red, and sets OK to match.
        /// </summary>
        private void VerifyOKEnabled()
        {
            try
            {
                bool sce = checkEnable.Checked;
                // Set to -1 when disabled so the range check below cannot pass by accident; it
                // only matters for the frequencies that need a day.
                int dw = sce ? comboDayOfWeek.SelectedIndex : -1;
                bool isWeekly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Weekly;
                bool isMonthly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Monthly;
                bool isYearly = sce && comboFrequency.SelectedIndex == (int)UnitCapture.Schedule.FrequencyType.Yearly;

                bool isValid = true;

                // FindIndex returns the row, and therefore the label, of each field, or -1 when
                // that frequency has no such field.
                int frequencyIndex = Fields.FindIndex(ft=>ft.Item2 == FieldType.Frequency);
                int dateIndex = Fields.FindIndex(ft => ft.Item2 == FieldType.Date);
                int timeIndex = Fields.FindIndex(ft => ft.Item2 == FieldType.Time);
                // Weekly and the nth-day row both use the day combo, so this finds either kind of
                // row.
                int dayOfWeekIndex = Fields.FindIndex(ft => ft.Item2 == FieldType.DayOfWeek || ft.Item2 == FieldType.NthDayOfWeek );
                int nthDayOfWeekIndex = Fields.FindIndex( ft => ft.Item2 == FieldType.NthDayOfWeek);
                int monthIndex = Fields.FindIndex(ft => ft.Item2 == FieldType.Month);

                if (sce)
                {
                    bool isValidFrequency = true;
                    bool isValidDate = true;
                    bool isValidTime = true;
                    // Only weekly, monthly and yearly need a day; for the other frequencies this
                    // is true.
                    bool isValidDayOfWeek = ((!isWeekly && !isMonthly && !isYearly) || (dw >= 0 && dw < 7));
                    bool isValidNthDayOfWeek = ((!isMonthly && !isYearly) || (comboWeekOfMonth.SelectedIndex >= 0 && comboWeekOfMonth.SelectedIndex < 5));
                    bool isValidMonth = (!isYearly || (comboMonth.SelectedIndex >= 0 && comboMonth.SelectedIndex < 12));

                    isValid = isValidFrequency && isValidDate && isValidTime && isValidDayOfWeek && isValidNthDayOfWeek && isValidMonth;

                    if (frequencyIndex >= 0 && frequencyIndex< Labels.Count)
                        Labels[frequencyIndex].ForeColor = isValidFrequency ? Color.Black : Color.Red;
                    if (dateIndex >= 0 && dateIndex < Labels.Count)
                        Labels[dateIndex].ForeColor = isValidDate ? Color.Black : Color.Red;
                    if (timeIndex >= 0 && timeIndex < Labels.Count)
                        Labels[timeIndex].ForeColor = isValidTime ? Color.Black : Color.Red;
                    if (dayOfWeekIndex >= 0 && dayOfWeekIndex < Labels.Count)
                        Labels[dayOfWeekIndex].ForeColor = isValidDayOfWeek ? Color.Black : Color.Red;
                    // This shares its row with dayOfWeekIndex and is set after it, so a bad day or
                    // a bad week number turns that label red.
                    if (nthDayOfWeekIndex >= 0 && nthDayOfWeekIndex < Labels.Count)
                        Labels[nthDayOfWeekIndex].ForeColor = isValidNthDayOfWeek && isValidDayOfWeek ? Color.Black : Color.Red;
                    if (monthIndex >= 0 && monthIndex < Labels.Count)
                        Labels[monthIndex].ForeColor = isValidMonth ? Color.Black : Color.Red;
                }
                // With the checkbox cleared isValid stays true, so the dialog can still be
                // confirmed to turn scheduling off.
                buttonOK.Enabled = isValid;
            }
            catch
            {
                buttonOK.Enabled = false;
            }
        }

        /// <summary>
        /// Follows the same unhook, rebuild, check, rehook order as Load, so the rebuild cannot
        /// re-enter this handler.
        /// </summary>
        private void checkEnable_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                UnhookFormChangedEvents();
                VerifyControlStates();
                VerifyOKEnabled();
            }
            catch { }
            finally
            {
                HookFormChangedEvents();
            }
        }

        private void ComboChanged(object sender, EventArgs e)
        {
            try
            {
                UnhookFormChangedEvents();
                VerifyControlStates();
                VerifyOKEnabled();
            }
            catch { }
            finally
            {
                HookFormChangedEvents();
            }
        }

        /// <summary>
        /// Copies the controls into the schedule. An index outside its combo's range becomes 0, and
        /// the date from datePicker is combined with the hour and minute from timePicker, with
        /// seconds set to 0. For example, a picked day and a time of 3:45 PM give that day at
        /// 15:45:00.
        /// </summary>
        private void buttonOK_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookFormChangedEvents();
                UnitCapture.Schedule.FrequencyType frequency;
                try
                {
                    frequency = (UnitCapture.Schedule.FrequencyType)comboFrequency.SelectedIndex;
                }
                catch
                {
                    frequency = UnitCapture.Schedule.FrequencyType.Once;
                }
                int dayOfWeek = comboDayOfWeek.SelectedIndex;
                if (dayOfWeek < 0 || dayOfWeek >= 7)
                {
                    dayOfWeek = 0;
                }
                int weekOfMonth = comboWeekOfMonth.SelectedIndex;
                if (weekOfMonth < 0 || weekOfMonth >= 5)
                {
                    weekOfMonth = 0;
                }
                int monthOfYear = comboMonth.SelectedIndex;
                if (monthOfYear < 0 || monthOfYear >= 12)
                {
                    monthOfYear = 0;
                }
                DateTime scheduleTime = timePicker.Value;
                DateTime scheduleDate = datePicker.Value;
                scheduleTime = new DateTime(scheduleDate.Year,scheduleDate.Month, scheduleDate.Day, scheduleTime.Hour,scheduleTime.Minute, 0);
                // Only an enabled one-time schedule must lie in the future. Returning here leaves
                // DialogResult unset, so the dialog stays open, and the handlers are attached
                // again by hand because this path skips the usual rehook.
                if (checkEnable.Checked && frequency == UnitCapture.Schedule.FrequencyType.Once)
                {
                    if (scheduleTime < DateTime.Now)
                    {
                        MessageBox.Show("For a non-recurring scheduled capture, you must select a future date and time.");
                        HookFormChangedEvents();
                        return;
                    }
                }
                // The schedule object given to the constructor is changed directly, so the
                // caller's instance reflects these values.
                m_Enabled = checkEnable.Checked;
                m_Schedule.Frequency = frequency;
                m_Schedule.DayOfWeek = dayOfWeek;
                m_Schedule.WeekOfMonth = weekOfMonth;
                m_Schedule.MonthOfYear = monthOfYear;
                m_Schedule.Time = scheduleTime;
            }
            catch
            {
                // On any failure the capture is marked disabled, but the dialog still closes with
                // OK below.
                m_Enabled = false;
            }
            DialogResult = System.Windows.Forms.DialogResult.OK;
        }

        /// <summary>
        /// Cancel leaves m_Enabled and the schedule fields as they were before OK.
        /// </summary>
        private void buttonCancel_Click(object sender, EventArgs e)
        {
            DialogResult = System.Windows.Forms.DialogResult.Cancel;
        }
    }
}
