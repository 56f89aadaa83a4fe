// Client side of the portal page: opens menu and notification targets in shell_frame and
// sends notification dismissals back to the page.

// Loads the page of a menu entry, 'Auditing Graphs' -> /AuditingGraphs.aspx, and closes the
// pop-out until the pointer leaves its menu.
function navMenuItemClicked(name, menu) {
    document.getElementsByName('shell_frame')[0].src = '/' + name.replace(/ /g, '') + '.aspx';
    var menus = document.querySelectorAll('.RadMenu:hover');
    for (var i = 0; i < menus.length; i++) {
        menus[i].classList.add('rmClosed');
        menus[i].onmouseleave = function () { this.classList.remove('rmClosed'); };
    }
}

function processNotificationAction(type) {
    navMenuItemClicked(type, 'V_RadMenu');
    return false;
}

// Posts the notification's id back to the page; '0' clears them all.
function dismissNotificationClicked(id) {
    __doPostBack('dismissNotification', id);
}

function toggleNotificationsPanel() {
    document.querySelector('.cd-panel').classList.toggle('is-visible');
}
