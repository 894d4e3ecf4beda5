// Namespaces that files of this library and of SelvoNia import and that hold no types of their own.
namespace GallaLia.Structures { }
namespace GallaLia.Properties { }
namespace SelvoNia.ResponseStructures { }
