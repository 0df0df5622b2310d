/*
 * Edits a working copy of a capture Definition: its name, comments, which outputs to save and
 * which network nodes are checked. The caller sets SelectedCapture and Networks before showing the
 * dialog. Load fills the controls from the copy, and edits re-run UpdateControlStates, which
 * enables OK only for a non-blank name, at least one checked node and at least one output. OK
 * writes the fields back and leaves a new Definition in SelectedCapture. Cancel clears it, and so
 * does any other non-OK close when the copy passes SanityCheck.
 */
#region

using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Logging;
using VALREVEX.UnitCapture;

#endregion

namespace VALREVEX
{
    public partial class UnitDataCaptureConfigForm : Form
    {
        /// <summary>
        /// Working copy for this form. The setter stores a new Definition built from the assigned
        /// value, not the caller's instance.
        /// </summary>
        private Definition m_CurrentCapture;

        public UnitDataCaptureConfigForm()
        {
            InitializeComponent();
        }

        /// <summary>
        /// The getter returns the working copy itself. After Cancel or a failed OK it is null.
        /// </summary>
        public Definition SelectedCapture
        {
            get
            {
                return m_CurrentCapture;
            }
            set
            {
                if(value != null)
                {
                    m_CurrentCapture = new Definition(value);
                }
                else
                {
                    m_CurrentCapture = null;
                }
            }
        }

        /// <summary>
        /// Source for the node dialog. Each Network in it is copied before being shown, so this
        /// list itself is not changed.
        /// </summary>
        public List<Network> Networks { private get; set; }

        /// <summary>
        /// Passed unchanged to UnitDataCaptureNodeForm.
        /// </summary>
        public Boolean ShowLicenceWarning;

        /// <summary>
        /// True only when a working copy and its EntityList both exist. An exception while reading
        /// them counts as false.
        /// </summary>
        private bool SanityCheck()
        {
            try
            {
                return m_CurrentCapture != null && m_CurrentCapture.EntityList != null;
            }
            catch
            {
            }
            return false;
        }

        private void UnitDataCaptureConfigForm_Load(object sender, EventArgs e)
        {
            if(m_CurrentCapture != null)
            {
                textComments.Text = m_CurrentCapture.Comments;
                textName.Text = m_CurrentCapture.Name;
                // TrafficAnalystOnly gives UCF unchecked and TA checked. UCFOnly gives the
                // reverse. Both, or any other value, checks both boxes.
                checkUCF.Checked = (m_CurrentCapture.DataToSave != Definition.DataToSaveType.TrafficAnalystOnly);
                checkTA.Checked = (m_CurrentCapture.DataToSave != Definition.DataToSaveType.UCFOnly);
                // Called explicitly because setting a control to the value it already holds raises
                // no change event.
                UpdateControlStates();
            }
        }

        private void buttonOK_Click(object sender, EventArgs e)
        {
            try
            {
                if(SanityCheck())
                {
                    m_CurrentCapture.Name = textName.Text;
                    m_CurrentCapture.Comments = textComments.Text;
                    // Both boxes unchecked would map to TrafficAnalystOnly, but
                    // UpdateControlStates keeps OK disabled in that case.
                    bool createUCF = checkUCF.Checked, createTA = checkTA.Checked;
                    if(!createUCF)
                    {
                        m_CurrentCapture.DataToSave = Definition.DataToSaveType.TrafficAnalystOnly;
                    }
                    else if(!createTA)
                    {
                        m_CurrentCapture.DataToSave = Definition.DataToSaveType.UCFOnly;
                    }
                    else
                    {
                        m_CurrentCapture.DataToSave = Definition.DataToSaveType.Both;
                    }

                    // The setter builds yet another Definition from the edited copy, and that is
                    // what the caller reads back.
                    SelectedCapture = new Definition(m_CurrentCapture);
                    // Setting DialogResult on a modal form closes it, which then runs the
                    // FormClosed handler.
                    DialogResult = DialogResult.OK;
                }
                else
                {
                    SelectedCapture = null;
                    DialogResult = DialogResult.Cancel;
                }
            }
            catch
            {
            }
        }

        private void buttonClose_Click(object sender, EventArgs e)
        {
            try
            {
                SelectedCapture = null;
                DialogResult = DialogResult.Cancel;
            }
            catch
            {
            }
        }

        /// <summary>
        /// Also runs when the window is closed without either button. Clearing happens only when
        /// SanityCheck passes, so a copy without an EntityList stays as it is.
        /// </summary>
        private void UnitDataCaptureConfigForm_FormClosed(object sender, FormClosedEventArgs e)
        {
            try
            {
                if(SanityCheck())
                {
                    if(DialogResult != DialogResult.OK)
                    {
                        SelectedCapture = null;
                    }
                }
            }
            catch
            {
            }
        }

        /// <summary>
        /// Runs from Load, after node-dialog OK, and on changes to the name or either checkbox. A
        /// missing copy or EntityList disables OK and shows an error summary.
        /// </summary>
        private void UpdateControlStates()
        {
            if(m_CurrentCapture == null || m_CurrentCapture.EntityList == null)
            {
                buttonOK.Enabled = false;
                labelNodesSummary.Text = "*** ERROR ***";
            }
            else
            {
                // Counts checked nodes across every ring of every network. For example, two
                // networks whose rings hold 3 and 1 checked nodes give 4, shown as "4 nodes
                // selected".
                int numNodes = m_CurrentCapture.EntityList.Sum(
                    net =>
                    net.Rings.Sum(ring => ring.Nodes.Count(node => node.Checked == true)));
                if(numNodes == 0)
                {
                    labelNodesSummary.Text = "Please select nodes";
                }
                else
                {
                    // A count of exactly 1 uses the singular form "1 node selected".
                    labelNodesSummary.Text = numNodes
                                             + (numNodes == 1
                                                    ? " node selected"
                                                    : " nodes selected");
                }

                bool nameIsGood = !String.IsNullOrWhiteSpace(textName.Text),
                     // non-empty name
                     nodesAreSelected = numNodes > 0,
                     dataIsSelected = checkUCF.Checked || checkTA.Checked;

                // A red label marks each requirement that is not yet met.
                labelName.ForeColor = nameIsGood ? Color.Black : Color.Red;
                labelData.ForeColor = dataIsSelected ? Color.Black : Color.Red;
                labelNodes.ForeColor = labelNodesSummary.ForeColor
                                           = nodesAreSelected ? Color.Black : Color.Red;

                // OK needs all three conditions. A name "A" with 2 nodes and TA only enables it. A
                // blank name disables it whatever else is set.
                buttonOK.Enabled = (!nameIsGood || !nodesAreSelected) ? false : dataIsSelected;
            }
        }

        /// <summary>
        /// The node dialog works on copies, so cancelling it leaves EntityList untouched.
        /// </summary>
        private void buttonNodes_Click(object sender, EventArgs e)
        {
            try
            {
                if(SanityCheck())
                {
                    if(m_CurrentCapture != null && m_CurrentCapture.EntityList != null)
                    {
                        // copy the networks: we set back only on OK
                        UnitDataCaptureNodeForm frm = new UnitDataCaptureNodeForm();
                        frm.ShowLicenceWarning = ShowLicenceWarning;

                        // The dialog's structure comes from Networks. The capture contributes only
                        // checked states.
                        List<Network> newNetworks =
                            Networks.Select(net => new Network(net)).ToList();

                        // copy checked nodes from our old capture definition
                        foreach(Network newNetwork in newNetworks)
                        {
                            // Matching is by network Name, then ring Number, then node Number.
                            // Nodes with no match keep the Checked value of their copy. Capture
                            // entries with no counterpart in Networks are dropped if the dialog
                            // returns OK.
                            Network currNetwork =
                                m_CurrentCapture.EntityList.FirstOrDefault(n => n.Name == newNetwork.Name);
                            if(currNetwork != null)
                            {
                                foreach(Ring newRing in newNetwork.Rings)
                                {
                                    Ring currRing =
                                        currNetwork.Rings.FirstOrDefault(r => r.Number == newRing.Number);
                                    if(currRing != null)
                                    {
                                        foreach(Node newNode in newRing.Nodes)
                                        {
                                            Node currNode =
                                                currRing.Nodes.FirstOrDefault(
                                                    n => n.Number == newNode.Number);
                                            if(currNode != null)
                                            {
                                                newNode.Checked = currNode.Checked;
                                            }
                                        }
                                    }
                                }
                            }
                        }

                        frm.Networks = newNetworks;
                        if(frm.ShowDialog() == DialogResult.OK)
                        {
                            // Replaces EntityList with a new list holding the dialog's networks,
                            // then recomputes the summary and the OK state.
                            m_CurrentCapture.EntityList =
                                new List<Network>(frm.Networks);
                            UpdateControlStates();
                        }
                    }
                }
            }
            catch
            {
            }
        }

        private void textName_TextChanged(object sender, EventArgs e)
        {
            try
            {
                UpdateControlStates();
            }
            catch
            {
            }
        }

        /// <summary>
        /// Comments do not affect whether OK is enabled, so nothing is recomputed here.
        /// </summary>
        private void textComments_TextChanged(object sender, EventArgs e)
        {
        }

        private void checkTA_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                UpdateControlStates();
            }
            catch
            {
            }
        }

        private void checkUCF_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                UpdateControlStates();
            }
            catch
            {
            }
        }
    }
}
