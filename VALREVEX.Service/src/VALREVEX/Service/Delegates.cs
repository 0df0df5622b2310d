// Service event delegates (VALREVEX.Service.CommEvent, .SynchroEvent, .MonitorEvent), written from
// the events of COM.Server, COM.Monitor and the synchro objects.
namespace VALREVEX.Service.CommEvent
{
	public delegate void SignatureChangedEventHandler();
	public delegate void ModemStateChangedEventHandler(int ConnectionID, int ConnectionState, int error);
	public delegate void ServiceFailedEventHandler(string message);
	public delegate void TextToConsoleEventHandler(string ch);
	public delegate void GroupDataChangedEventHandler();
}

namespace VALREVEX.Service.SynchroEvent
{
	public delegate void ChatMessageEventHandler(int From, string Msg);
	public delegate void AlertEventHandler(string message);
}

namespace VALREVEX.Service.MonitorEvent
{
	public delegate void MessageHandler(int N);
	public delegate void ReadEndpointHandler(string address, string data);
	public delegate void WriteEndpointHandler(string address, string data);
}

namespace VALREVEX
{
	/// <summary>Reports an error together with a comment saying where it happened.</summary>
	public delegate void ErrorWithCommentHandler(System.Exception ex, string Comment);
}
