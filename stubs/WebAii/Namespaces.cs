// Stand-in for the web/Silverlight UI-automation framework: namespaces that the project's files
// import but whose members they do not call. A namespace exists only with a type in it.
namespace ArtOfTest.WebAii { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.ActionDialogs { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.Extensions { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.HtmlControls.HtmlAsserts { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.Xaml { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.Xaml.Media { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.Xaml.Media.Effects { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Controls.Xaml.Shapes { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Design.WebControls { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Extensions.WebAii { internal static class Placeholder { } }
namespace ArtOfTest.WebAii.Find { internal static class Placeholder { } }
namespace Telerik.TestingFramework.Controls.KendoUI { internal static class Placeholder { } }
namespace Telerik.TestingFramework.Controls.KendoUI.Dataviz { internal static class Placeholder { } }
namespace Telerik.TestingFramework.Controls.KendoUI.Navigation { internal static class Placeholder { } }
