using System.ComponentModel;

namespace VALREVEX
{
    /// <summary>
    /// Enumerator of CBW Port Letters
    /// </summary>
    public enum CbwPortLetters
    {
        /// <summary>
        /// Port Y
        /// </summary>
        Y = 2,

        /// <summary>
        /// Port Z
        /// </summary>
        Z = 3,

        /// <summary>
        /// Port A
        /// </summary>
        A = 4,

        /// <summary>
        /// Port B
        /// </summary>
        B,

        /// <summary>
        /// Port C
        /// </summary>
        C,

        /// <summary>
        /// Port D
        /// </summary>
        D,

        /// <summary>
        /// Port E
        /// </summary>
        E,

        /// <summary>
        /// Port F
        /// </summary>
        F
    }

    /// <summary>
    /// Enumerator of Sides
    /// </summary>
    public enum Sides
    {
        /// <summary>
        /// Right Side
        /// </summary>
        Right = 1,

        /// <summary>
        /// Left Side
        /// </summary>
        Left,

        /// <summary>
        /// Both ends
        /// </summary>
        Both
    }

    /// <summary>
    /// Item to be placed in the table
    /// </summary>
    public class CbwTieTableItem : INotifyPropertyChanged
    {
        /// <summary>
        /// Only side and port raise PropertyChanged. Ring and node numbers are plain
        /// auto-properties, shown in read-only columns.
        /// </summary>
        CbwPortLetters m_CbwPortNear;
        CbwPortLetters m_CbwPortTie;
        Sides m_SideNear;
        Sides m_SideTie;

        /// <summary>
        /// Constructor
        /// </summary>
        /// <param name="ringNumNear">Ring Number at the Near node</param>
        /// <param name="nodeNumNear">Node Number of the Near node</param>
        /// <param name="sideNear">Side where the connection is in the Near node</param>
        /// <param name="portNear">Port# from CBW where the connection is in the Near node</param>
        /// <param name="ringNumTie">Ring Number at the Tie node</param>
        /// <param name="nodeNumTie">Node Number of the Tie node</param>
        /// <param name="sideTie">Side where the connection is in the Tie node</param>
        /// <param name="portTie">Port# from CBW where the connection is in the Tie node</param>
        public CbwTieTableItem(byte ringNumNear, byte nodeNumNear, Sides sideNear, CbwPortLetters portNear,
            byte ringNumTie, byte nodeNumTie, Sides sideTie, CbwPortLetters portTie)
        {
            // Fields are written directly, so construction raises no PropertyChanged.
            RingNumNear = ringNumNear;
            NodeNumNear = nodeNumNear;
            m_SideNear = sideNear;
            m_CbwPortNear = portNear;

            RingNumTie = ringNumTie;
            NodeNumTie = nodeNumTie;
            m_SideTie = sideTie;
            m_CbwPortTie = portTie;

            IsChanged = false;
        }

        ///<summary>
        /// Property event handler
        ///</summary>
        public event PropertyChangedEventHandler PropertyChanged;

        /// <summary>
        /// Gets and sets the Port# from CBW where the connection is in the Near node
        /// </summary>
        public CbwPortLetters CbwPortNear
        {
            // Values come through the int cast in the window unchecked, so they may be none of the
            // named letters.
            get { return m_CbwPortNear; }
            set
            {
                // Raises the notification on every set, even when the value is unchanged.
                m_CbwPortNear = value;
                NotifyPropertyChanged("CbwPortNear");
            }
        }

        /// <summary>
        /// Gets and sets the Port# from CBW where the connection is in the Tie node
        /// </summary>
        public CbwPortLetters CbwPortTie
        {
            get { return m_CbwPortTie; }
            set
            {
                // Same rule as CbwPortNear: notify on every set.
                m_CbwPortTie = value;
                NotifyPropertyChanged("CbwPortTie");
            }
        }

        /// <summary>
        /// Whether any property in this row has been changed
        /// </summary>
        public bool IsChanged
        {
            get;
            set;
        }

        /// <summary>
        /// Gets and sets the node number of the near node
        /// </summary>
        public byte NodeNumNear
        {
            get;
            set;
        }

        /// <summary>
        /// Gets and sets the node number of the tie node
        /// </summary>
        public byte NodeNumTie
        {
            get;
            set;
        }

        /// <summary>
        /// Gets and sets the ring number of the near node
        /// </summary>
        public byte RingNumNear
        {
            get;
            set;
        }

        /// <summary>
        /// Gets and sets the ring number of the tie node
        /// </summary>
        public byte RingNumTie
        {
            get;
            set;
        }

        /// <summary>
        /// Gets and sets the side where the connection is in the Near node
        /// </summary>
        public Sides SideNear
        {
            get { return m_SideNear; }
            set
            {
                // Sides starts at Right = 1, so 0 here is none of the named sides.
                m_SideNear = value;
                NotifyPropertyChanged("SideNear");
            }
        }

        /// <summary>
        /// Gets and sets the side where the connection is in the Tie node
        /// </summary>
        public Sides SideTie
        {
            get { return m_SideTie; }
            set
            {
                m_SideTie = value;
                NotifyPropertyChanged("SideTie");
            }
        }

        /// <summary>
        /// Raises nothing while no handler is attached.
        /// </summary>
        void NotifyPropertyChanged(string propertyName)
        {
            if (PropertyChanged != null)
                PropertyChanged(this, new PropertyChangedEventArgs(propertyName));
        }
    }
}
