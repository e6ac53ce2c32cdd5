// Client side of the RadComboBox stand-in: an ASP.NET AJAX control over the select element, which
// $find returns. OnClientSelectedIndexChanging may cancel a change; OnClientSelectedIndexChanged
// follows it, then an AutoPostBack combo posts back.
Type.registerNamespace('Telerik.Web.UI');

Telerik.Web.UI.RadComboBoxItem = function (comboBox, option) {
    this._comboBox = comboBox;
    this._option = option;
};
Telerik.Web.UI.RadComboBoxItem.prototype = {
    get_text: function () { return this._option.text; },
    get_value: function () { return this._option.value; },
    get_toolTip: function () { return this._option.title; },
    select: function () {
        this._option.selected = true;
        this._comboBox._selectedIndex = this._option.index;
    }
};
Telerik.Web.UI.RadComboBoxItem.registerClass('Telerik.Web.UI.RadComboBoxItem');

Telerik.Web.UI.RadComboBox = function (element) {
    Telerik.Web.UI.RadComboBox.initializeBase(this, [element]);
    this._autoPostBack = false;
    this._uniqueID = null;
    this._onClientSelectedIndexChanging = null;
    this._onClientSelectedIndexChanged = null;
};
Telerik.Web.UI.RadComboBox.prototype = {
    initialize: function () {
        Telerik.Web.UI.RadComboBox.callBaseMethod(this, 'initialize');
        this._selectedIndex = this.get_element().selectedIndex;
        $addHandler(this.get_element(), 'change', Function.createDelegate(this, this._onChange));
    },
    dispose: function () {
        $clearHandlers(this.get_element());
        Telerik.Web.UI.RadComboBox.callBaseMethod(this, 'dispose');
    },
    get_autoPostBack: function () { return this._autoPostBack; },
    set_autoPostBack: function (value) { this._autoPostBack = value; },
    get_uniqueID: function () { return this._uniqueID; },
    set_uniqueID: function (value) { this._uniqueID = value; },
    get_onClientSelectedIndexChanging: function () { return this._onClientSelectedIndexChanging; },
    set_onClientSelectedIndexChanging: function (value) { this._onClientSelectedIndexChanging = value; },
    get_onClientSelectedIndexChanged: function () { return this._onClientSelectedIndexChanged; },
    set_onClientSelectedIndexChanged: function (value) { this._onClientSelectedIndexChanged = value; },
    get_selectedItem: function () {
        var element = this.get_element();
        return element.selectedIndex < 0 ? null : new Telerik.Web.UI.RadComboBoxItem(this, element.options[element.selectedIndex]);
    },
    get_text: function () {
        var item = this.get_selectedItem();
        return item ? item.get_text() : '';
    },
    get_value: function () {
        var item = this.get_selectedItem();
        return item ? item.get_value() : '';
    },
    findItemByText: function (text) {
        var options = this.get_element().options;
        for (var i = 0; i < options.length; i++)
            if (options[i].text == text) return new Telerik.Web.UI.RadComboBoxItem(this, options[i]);
        return null;
    },
    _onChange: function () {
        var item = this.get_selectedItem();
        if (this._onClientSelectedIndexChanging) {
            var changing = new Sys.CancelEventArgs();
            changing.get_item = function () { return item; };
            window[this._onClientSelectedIndexChanging](this, changing);
            if (changing.get_cancel()) {
                this.get_element().selectedIndex = this._selectedIndex;
                return;
            }
        }
        this._selectedIndex = this.get_element().selectedIndex;
        if (this._onClientSelectedIndexChanged) {
            var changed = new Sys.EventArgs();
            changed.get_item = function () { return item; };
            window[this._onClientSelectedIndexChanged](this, changed);
        }
        if (this._autoPostBack) __doPostBack(this._uniqueID, '');
    }
};
Telerik.Web.UI.RadComboBox.registerClass('Telerik.Web.UI.RadComboBox', Sys.UI.Control);
