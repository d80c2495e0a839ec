/*
 * Collects a contact request from a form, sends it as an HTML email through IContactUsService,
 * then shows a success message and returns to the home page. The contact date travels as the
 * string DateToContact, which is filled from the date picker only while the IsDateToContactSent
 * toggle is on. OnDateToContactSentChanged keeps that string in step with the toggle.
 */
using HomePage.Models;
using HomePage.Services;
using Microsoft.AspNetCore.Components;
using MudBlazor;

namespace HomePage.Components.Pages
{
    public partial class ContactUsCreate
    {
        [Inject]
        private IContactUsService? _contactUsService { get; set; }

        [Inject]
        private NavigationManager? _navigationManager { get; set; }

        [Inject]
        private ISnackbar _snackbar { get; set; }
        public string? FullName { get; set; }
        public string? EmailAddress { get; set; }
        public string? PhoneNumber { get; set; }
        public string? MethodToContact { get; set; }
        public string? DateToContact { get; set; }
        public string? ContactReason { get; set; }
        public string? OtherDescription { get; set; }
        public DateTime? DateToContactSent { get; set; }

        public bool IsDateToContactSent = false;
        protected override void OnInitialized()
        {
            DateToContactSent = DateTime.Today;
        }
        private async Task SaveContactUsAsync()
        {
            _snackbar.Clear();
            // Copies the date again because the picker may have changed after the toggle was
            // switched on.
            if (IsDateToContactSent == true)
            {
                DateToContact = DateToContactSent?.ToString("M/d/yyyy");
            }
            ReceiverEmail model = new ReceiverEmail()
            {
                email1 = "info@northwind.example",
                emailsubject = "Contact us: " + FullName?.Trim(),
                emailmessage = "Full name: " + FullName?.Trim() + "<br>Email address: " + EmailAddress?.Trim()
                    + "<br>Phone number: " + PhoneNumber?.Trim() + "<br>Preferred method to contact: " + MethodToContact?.Trim()
                    + "<br>Date to contact: " + DateToContact?.Trim() + "<br>Reason for contact: " + ContactReason?.Trim()
                    + "<br>How they heard about us: " + OtherDescription?.Trim()
            };
            await _contactUsService.SendContactUsEmail(model);
            _snackbar.Add("Contact details have been sent to Brightwater Studio Office", Severity.Success);
            // The five-second pause keeps the snackbar visible before the forced reload to the
            // home page clears it.
            await Task.Delay(5000);
            _navigationManager.NavigateTo("/", true);
        }

        private void OnDateToContactSentChanged(bool value)
        {
            IsDateToContactSent = value;
            if (IsDateToContactSent == true)
            {
                DateToContact = DateToContactSent?.ToString("M/d/yyyy");
            }
            else
            {
                // Switching the toggle off clears the date, so the email shows an empty date line.
                DateToContact = null;
            }
        }
    }
}
