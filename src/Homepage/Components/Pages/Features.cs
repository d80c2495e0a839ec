using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// The home page's Verticals section, the target of the "#features" links in the header, the
    /// hero and the footer. It shows the four verticals as the About page does.
    /// </summary>
    public class Features : ComponentBase
    {
        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            builder.OpenElement(0, "section");
            builder.AddAttribute(1, "id", "features");
            builder.AddAttribute(2, "class", "container mx-auto px-4 py-8 text-black");
            builder.AddMarkupContent(3, About.VerticalsMarkup);
            builder.CloseElement();
        }
    }
}
