/*
 * Extends the alerter control with fields that describe an incoming call: customer type, alert
 * type, phone number and a free object.
 */
using DevExpress.XtraBars.Alerter;
using Navigator.Plugins.NavigatorPhone.Models;
using System.ComponentModel;
using DevExpress.XtraBars;

namespace Navigator.Plugins.NavigatorPhone.UserControls;

public class CallPopupAlertControl : AlertControl
{

    private IContainer components;

    public CustomerType CustomerType { get; set; }


    public AlertType AlertType { get; set; }

    public string PhoneNumber { get; set; }


    public object Data { get; set; }
    public CallPopupAlertControl()
    {
        InitializeComponent();
    }
    /// <summary>
    /// Disposes the component container only when it exists, then lets the base class clean up.
    /// </summary>
    protected override void Dispose(bool disposing)
    {
        if (disposing && components != null)
        {
            components.Dispose();
        }
        base.Dispose(disposing);
    }
    private void InitializeComponent()
    {
    }
}//class
