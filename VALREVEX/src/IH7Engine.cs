using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// The application context as the client's windows use it.
    /// </summary>
    public interface IH7Engine
    {
        ISynchro BTSynchro { get; set; }
        IClientForm ClientForm { get; set; }
        bool AlarmsSound { get; set; }
        bool PersistAlarmsSound { get; set; }
        void ShowPortConnections();
        void ShowActiveServices();
        void ShowOptions();
        void StartAlarmSound();
        void ShowLicenceWarning();
    }
}
