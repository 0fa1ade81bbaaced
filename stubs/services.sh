# Starts the stand-ins that the program and its tests need on this machine. Source it
# (". stubs/services.sh") so that DISPLAY stays set:
# - when no display is set, an Xvfb display :99 with the openbox window manager, which carries
#   out the title bar's minimise and maximise;
# - CUPS with the PDF printer of printer-driver-cups-pdf, for the print dialog and preview;
# - Debian's pyftpdlib as the FTP server on 127.0.0.1:2121, keeping the uploads in $FTP_ROOT.
wait_for() { for _ in $(seq 100); do eval "$1" >/dev/null 2>&1 && return 0; sleep 0.2; done; echo "not ready: $1" >&2; return 1; }
if [ -z "${DISPLAY:-}" ]; then
    export DISPLAY=:99
    if ! pgrep -x Xvfb >/dev/null; then
        rm -f /tmp/.X99-lock /tmp/.X11-unix/X99
        Xvfb :99 -screen 0 1280x1024x24 >/dev/null 2>&1 &
        wait_for "[ -S /tmp/.X11-unix/X99 ]"
    fi
    pgrep -x openbox >/dev/null || openbox >/dev/null 2>&1 &
fi
pgrep -x cupsd >/dev/null || cupsd
wait_for "lpstat -r | grep -qx 'scheduler is running'"
lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd 2>/dev/null
lpadmin -d PDF
export FTP_ROOT=${FTP_ROOT:-/tmp/christmaslist-ftp}
mkdir -p "$FTP_ROOT"
if ! pgrep -f "pyftpdlib -i 127.0.0.1 -p 2121" >/dev/null; then
    /usr/bin/python3 -m pyftpdlib -i 127.0.0.1 -p 2121 -w -u listuser -P '<ftp-password>' -d "$FTP_ROOT" >/dev/null 2>&1 &
fi
wait_for "exec 3<>/dev/tcp/127.0.0.1/2121"
