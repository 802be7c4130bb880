// Stand-in for VistaDB (not to be had here): placeholder until the SQLite hand-on is written.
namespace VistaDB.Provider { }
namespace VistaDB { }
