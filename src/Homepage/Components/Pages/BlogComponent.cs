/*
 * Renders one blog post as a card from its _Post parameter: a cover image, the heading, a
 * subheading clamped to two lines and an outlined MudBlazor button linking to the post's details
 * page. The tree is built by hand with literal sequence numbers, and every shown value is read
 * from _Post on each render.
 */
using HomePage.Models;
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public class BlogComponent : ComponentBase
    {
        /// <summary>
        /// SVG inner markup for a forward arrow, passed to the button as its StartIcon string.
        /// </summary>
        private const string ArrowForwardIcon =
            "<path d=\"M0 0h24v24H0z\" fill=\"none\"/><path d=\"M12 4l-1.41 1.41L16.17 11H4v2h12.17l-5.58 5.59L12 20l8-8z\"/>";

        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            // Sequence numbers 0 to 26 are literals in source order, and the diff matches frames
            // by them. A newly added call needs its own unused number rather than one borrowed
            // from a neighbour.
            builder.OpenElement(0, "article");
            builder.AddAttribute(1, "class", "group relative bg-white rounded-2xl overflow-hidden border border-neutral-100 hover:border-neutral-200 transition-all duration-300");

            builder.OpenElement(2, "div");
            builder.AddAttribute(3, "class", "aspect-video overflow-hidden");
            builder.OpenElement(4, "img");
            // Image is appended unchanged: photo.jpg gives /blogimages/photo.jpg, and a null Image
            // gives /blogimages/ because string concatenation treats null as empty.
            builder.AddAttribute(5, "src", "/blogimages/" + _Post.Image);
            builder.AddAttribute(6, "alt", _Post.Heading);
            builder.AddAttribute(7, "class", "w-full h-full object-cover transform group-hover:scale-105 transition-transform duration-500 ease-out");
            builder.CloseElement();
            builder.CloseElement();
            builder.AddMarkupContent(8, "\r\n\r\n    ");

            builder.OpenElement(9, "div");
            builder.AddAttribute(10, "class", "p-8");

            builder.OpenElement(11, "h3");
            builder.AddAttribute(12, "class", "text-xl font-medium text-neutral-900 group-hover:text-neutral-700 transition-colors duration-200 mb-3");
            // AddContent HTML-encodes the text, so any tags in Heading or SubHeading show
            // literally instead of being parsed.
            builder.AddContent(13, _Post.Heading);
            builder.CloseElement();
            builder.AddMarkupContent(14, "\r\n\r\n        ");

            builder.OpenElement(15, "p");
            builder.AddAttribute(16, "class", "text-neutral-600 text-sm line-clamp-2 mb-6");
            builder.AddContent(17, _Post.SubHeading);
            builder.CloseElement();
            builder.AddMarkupContent(18, "\r\n\r\n        ");

            builder.OpenComponent<MudButton>(19);
            // Id is formatted into the path, so a post with Id 7 links to /blogdetails/7.
            builder.AddComponentParameter(20, "Href", $"/blogdetails/{_Post.Id}");
            builder.AddComponentParameter(21, "Variant", Variant.Outlined);
            builder.AddComponentParameter(22, "Color", Color.Primary);
            builder.AddComponentParameter(23, "StartIcon", ArrowForwardIcon);
            builder.AddComponentParameter(24, "Size", Size.Large);
            // The label is passed as a RenderFragment. The lambda writes into the button's own
            // frame list, so its sequence 26 does not clash with the outer numbers.
            builder.AddAttribute(25, "ChildContent", (RenderFragment)(childBuilder =>
            {
                childBuilder.AddMarkupContent(26, "\r\n            Read More\r\n        ");
            }));
            builder.CloseComponent();

            builder.CloseElement();
            builder.CloseElement();
        }

        [Inject]
        private NavigationManager NavManager { get; set; }

        [Inject]
        private ISnackbar _ISnackbar { get; set; }

        [Inject]
        private IDialogService MudDialogService { get; set; }

        /// <summary>
        /// If a parent omits this parameter, the card renders from a new Blog. A null passed
        /// explicitly makes the _Post reads above throw.
        /// </summary>
        [Parameter]
        public Blog _Post { get; set; } = new Blog();
    }
}
