// The namespace the model files import (JifSlot, JifUnit, JvtPort, Node); it holds no type of its own.
namespace TrafficAnalyser.Enums
{
}
