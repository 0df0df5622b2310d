namespace MapView
{
	// T1GroupIcon (017) has "using MapView;", the namespace of the network map; the map's classes
	// (SystemMap, NodeMapIcon) stand in namespace VALREVEX.
}
