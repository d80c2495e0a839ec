/*
 * Composes the root page: a title, then four section components in a fixed order of HeroSection,
 * Features, WhyChooseUs and WhatOurClientsSay.
 */
using Microsoft.AspNetCore.Components;
using Microsoft.AspNetCore.Components.Rendering;
using Microsoft.AspNetCore.Components.Web;
using MudBlazor;

namespace HomePage.Components.Pages
{
    /// <summary>
    /// Makes this component the page for the site root path.
    /// </summary>
    [Route("/")]
    public class Home : ComponentBase
    {
        [Inject] private NavigationManager NavManager { get; set; } = default!;

        [Inject] private ISnackbar _ISnackbar { get; set; } = default!;

        [Inject] private IDialogService MudDialogService { get; set; } = default!;

        protected override void BuildRenderTree(RenderTreeBuilder builder)
        {
            builder.OpenComponent<PageTitle>(0);
            // PageTitle's child fragment sets the browser tab title. It takes effect only where a
            // HeadOutlet renders, and the inner sequence number belongs to the nested builder.
            builder.AddAttribute(1, "ChildContent", (RenderFragment)(titleBuilder => titleBuilder.AddContent(2, "Home")));
            builder.CloseComponent();
            builder.AddMarkupContent(3, "\r\n\r\n");
            builder.OpenComponent<HeroSection>(4);
            builder.CloseComponent();
            builder.AddMarkupContent(5, "\r\n");
            builder.OpenComponent<Features>(6);
            builder.CloseComponent();
            builder.AddMarkupContent(7, "\r\n");
            builder.OpenComponent<WhyChooseUs>(8);
            builder.CloseComponent();
            builder.AddMarkupContent(9, "\r\n");
            builder.OpenComponent<WhatOurClientsSay>(10);
            builder.CloseComponent();
        }
    }
}
