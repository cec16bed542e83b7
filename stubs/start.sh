#!/bin/bash
# Installs and starts every stand-in the program needs on a new Debian machine (see
# ../shared/ARCHITECTURE.md and the README). Idempotent: run it again and it only starts what
# is not running. Each section below is one stand-in: a function and its call line right after
# it. Add a section by appending a function and one call line.
set -u
STUBS_ROOT="$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)"

# =====================================================================================
# Section: web centre (stand-in for the vendor's web centre and JWNET, stubs/WebCenter)
#          and its FTP server (Debian's vsftpd, user html).
# Hosts the program names map to 127.0.0.1; a local CA (made here with openssl, trusted
# through update-ca-certificates, which ca-certificates-mono syncs into Mono's store)
# signs their certificate. State: /var/lib/webcenter (from stubs/WebCenter/sample.json on
# first start; delete the folder to start over). Log: /tmp/webcenter.log.
# =====================================================================================
WEBCENTER_HOSTS="www.webcenter.example www3.webcenter.example www4.webcenter.example
 www5.webcenter.example www6.webcenter.example www7.webcenter.example
 www.portal.example www3.portal.example www5.portal.example www6.portal.example www7.portal.example
 www.manifest-service.example www4.manifest-service.example
 www3.datahost.example www4.datahost.example"
WEBCENTER_ETC=/etc/webcenter
WEBCENTER_BIN=/opt/webcenter-build/bin/WebCenter/release

webcenter_ftp_pass() {
    # The FTP password is the placeholder constant WEBDATA_PASS the code sends (Cls_WebData*.vb);
    # where it stands twice, the typed copy (As String) is the one taken.
    local defs
    defs=$(grep -h 'Const WEBDATA_PASS' "$STUBS_ROOT"/../001_RALBETO/src/Cls_WebData*.vb | grep -v "^[[:space:]]*'")
    { echo "$defs" | grep 'As String' || echo "$defs"; } | head -1 | sed 's/^[^"]*"\([^"]*\)".*/\1/'
}

webcenter_start() {
    local need="" p h pass san
    for p in vsftpd openssl ca-certificates ca-certificates-mono curl; do
        dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
    done
    if [ -n "$need" ]; then
        apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need
    fi

    for h in $WEBCENTER_HOSTS; do
        grep -qE "^127\.0\.0\.1[[:space:]]+(.*[[:space:]])?$h([[:space:]]|\$)" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts
    done

    mkdir -p "$WEBCENTER_ETC"
    if [ ! -f "$WEBCENTER_ETC/ca.key" ]; then
        openssl req -x509 -newkey rsa:2048 -nodes -sha256 -days 3650 -subj "/CN=SanpaiWEB stand-in local CA" \
            -keyout "$WEBCENTER_ETC/ca.key" -out "$WEBCENTER_ETC/ca.crt"
        rm -f "$WEBCENTER_ETC/server.crt"
    fi
    san=$(echo $WEBCENTER_HOSTS | sed 's/\([^ ]*\)/DNS:\1/g; s/ /,/g')
    if [ ! -f "$WEBCENTER_ETC/server.crt" ] || [ "$(cat "$WEBCENTER_ETC/server.san" 2>/dev/null)" != "$san" ]; then
        openssl req -newkey rsa:2048 -nodes -sha256 -subj "/CN=www.webcenter.example" \
            -keyout "$WEBCENTER_ETC/server.key" -out "$WEBCENTER_ETC/server.csr"
        printf 'subjectAltName=%s\nbasicConstraints=CA:FALSE\nkeyUsage=digitalSignature,keyEncipherment\nextendedKeyUsage=serverAuth\n' "$san" > "$WEBCENTER_ETC/server.ext"
        openssl x509 -req -sha256 -days 825 -in "$WEBCENTER_ETC/server.csr" -CA "$WEBCENTER_ETC/ca.crt" -CAkey "$WEBCENTER_ETC/ca.key" \
            -CAcreateserial -extfile "$WEBCENTER_ETC/server.ext" -out "$WEBCENTER_ETC/server.crt"
        echo "$san" > "$WEBCENTER_ETC/server.san"
    fi
    if ! cmp -s "$WEBCENTER_ETC/ca.crt" /usr/local/share/ca-certificates/sanpaiweb-webcenter-ca.crt; then
        cp "$WEBCENTER_ETC/ca.crt" /usr/local/share/ca-certificates/sanpaiweb-webcenter-ca.crt
        update-ca-certificates
    fi

    # FTP: local user html (home /home/html with upload/ and download/), passive mode on 127.0.0.1.
    pass=$(webcenter_ftp_pass)
    id html >/dev/null 2>&1 || useradd -m -d /home/html -s /bin/bash html
    echo "html:$pass" | chpasswd
    mkdir -p /home/html/upload /home/html/download
    chown html:html /home/html /home/html/upload /home/html/download
    cat > /etc/vsftpd.conf <<'CONF'
listen=YES
listen_ipv6=NO
background=YES
anonymous_enable=NO
local_enable=YES
write_enable=YES
chmod_enable=YES
local_umask=000
file_open_mode=0666
chroot_local_user=NO
pasv_enable=YES
pasv_address=127.0.0.1
pasv_min_port=40000
pasv_max_port=40100
connect_from_port_20=NO
seccomp_sandbox=NO
secure_chroot_dir=/var/run/vsftpd/empty
pam_service_name=vsftpd
xferlog_enable=YES
vsftpd_log_file=/tmp/vsftpd.log
CONF
    mkdir -p /var/run/vsftpd/empty
    if ! (exec 3<>/dev/tcp/127.0.0.1/21) 2>/dev/null; then
        /usr/sbin/vsftpd /etc/vsftpd.conf
    fi

    # The web centre: built outside the repo (/opt/webcenter-build), started in the background
    # (pid in /tmp/webcenter.pid; kill it and run this again to restart after a change).
    if ! curl -s -o /dev/null -d " " https://www.webcenter.example/SystemTime.php; then
        dotnet build "$STUBS_ROOT/WebCenter/WebCenter.vbproj" -c Release --artifacts-path /opt/webcenter-build -nologo -v q
        WEBCENTER_CERT="$WEBCENTER_ETC/server.crt" WEBCENTER_KEY="$WEBCENTER_ETC/server.key" \
        WEBCENTER_FTP_ROOT=/home/html WEBCENTER_FTP_USER=html WEBCENTER_FTP_PASS="$pass" \
            nohup dotnet "$WEBCENTER_BIN/WebCenter.dll" > /tmp/webcenter.log 2>&1 &
        echo $! > /tmp/webcenter.pid
        for p in $(seq 1 60); do
            curl -s -o /dev/null -d " " https://www.webcenter.example/SystemTime.php && break
            sleep 1
        done
    fi
    curl -s -d " " https://www.webcenter.example/SystemTime.php >/dev/null || { echo "web centre did not start (see /tmp/webcenter.log)" >&2; return 1; }
    echo "web centre: $(curl -s -d ' ' https://www.webcenter.example/SystemTime.php) (Japan time)"
}
webcenter_start

# =====================================================================================
# Section: SQL Server (stand-in for Microsoft SQL Server, stubs/SqlServer): a TDS 7.4 front
#          end on 127.0.0.1:1433 in front of Debian's MariaDB (lower_case_table_names=1).
# The MariaDB login is the SQL login of app.config (User ID / Password); the schema ralbeto is
# a MariaDB database. When that database is new, 002_RALBETO/src/Database/ralbeto.sql and then
# stubs/SqlServer/sample.sql (each if present) are applied through the stand-in's tool mode;
# when either file changes, or with SQLSERVER_FRESH=1, the database is made again from them.
# Log: /tmp/sqlserver.log.
# =====================================================================================
SQLSERVER_PORT=1433
SQLSERVER_CNF=/etc/mysql/mariadb.conf.d/90-sanpaiweb.cnf
SQLSERVER_BIN=/opt/sqlserver-build/bin/SqlServer/release
SQLSERVER_SCHEMA="$STUBS_ROOT/../002_RALBETO/src/Database/ralbeto.sql"
SQLSERVER_SAMPLE="$STUBS_ROOT/SqlServer/sample.sql"
SQLSERVER_SUM=/var/lib/sanpaiweb/ralbeto.sha256

sqlserver_login() {
    # "USER PASSWORD" from the connection string in app.config (fallback: the values it names).
    local cs user pass
    cs=$(grep -o 'Data Source=127\.0\.0\.1,1433;[^"<]*' "$STUBS_ROOT/../002_RALBETO/src/app.config" 2>/dev/null | head -1)
    user=$(echo "$cs" | sed -n 's/.*User ID=\([^;]*\).*/\1/p')
    pass=$(echo "$cs" | sed -n 's/.*Password=\([^;]*\).*/\1/p')
    echo "${user:-sa} ${pass:-Ralbeto#2026}"
}

sqlserver_port_open() {
    (exec 3<>/dev/tcp/127.0.0.1/"$1") 2>/dev/null
}

sqlserver_start() {
    local login user pass p sum
    login=$(sqlserver_login); user=${login%% *}; pass=${login#* }

    # MariaDB: the setting goes in before the package first initialises its data directory.
    mkdir -p "$(dirname "$SQLSERVER_CNF")"
    printf '[mysqld]\nlower_case_table_names = 1\n' > "$SQLSERVER_CNF"
    if ! dpkg -s mariadb-server >/dev/null 2>&1; then
        apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y mariadb-server
    fi
    [ -d /var/lib/mysql/mysql ] || mariadb-install-db --user=mysql --datadir=/var/lib/mysql >/tmp/mariadb-install.log 2>&1
    if [ "$(mariadb -N -e 'SELECT @@lower_case_table_names' 2>/dev/null)" != "1" ]; then
        mariadb -e 'SELECT 1' >/dev/null 2>&1 && service mariadb stop
        service mariadb start || { mkdir -p /run/mysqld && chown mysql:mysql /run/mysqld && (mysqld_safe --user=mysql >/tmp/mariadb.log 2>&1 &); }
        for p in $(seq 1 30); do
            mariadb -e 'SELECT 1' >/dev/null 2>&1 && break
            sleep 1
        done
    fi
    [ "$(mariadb -N -e 'SELECT @@lower_case_table_names' 2>/dev/null)" = "1" ] || { echo "MariaDB did not start with lower_case_table_names=1" >&2; return 1; }

    # The SQL login of app.config, as a MariaDB user (the stand-in logs in with it).
    for h in localhost 127.0.0.1; do
        mariadb -e "CREATE USER IF NOT EXISTS '$user'@'$h' IDENTIFIED BY '$pass'; ALTER USER '$user'@'$h' IDENTIFIED BY '$pass'; GRANT ALL PRIVILEGES ON *.* TO '$user'@'$h' WITH GRANT OPTION;"
    done

    # The stand-in: built outside the repo (/opt/sqlserver-build), started in the background
    # (pid in /tmp/sqlserver.pid; kill it and run this again to restart after a change).
    if ! sqlserver_port_open "$SQLSERVER_PORT" || [ ! -f "$SQLSERVER_BIN/SqlServer.dll" ]; then
        dotnet build "$STUBS_ROOT/SqlServer/SqlServer.vbproj" -c Release --artifacts-path /opt/sqlserver-build -nologo -v q || return 1
    fi
    if ! sqlserver_port_open "$SQLSERVER_PORT"; then
        nohup dotnet "$SQLSERVER_BIN/SqlServer.dll" --port "$SQLSERVER_PORT" --mariadb "Server=127.0.0.1;Port=3306" > /tmp/sqlserver.log 2>&1 &
        echo $! > /tmp/sqlserver.pid
        for p in $(seq 1 60); do
            sqlserver_port_open "$SQLSERVER_PORT" && break
            sleep 1
        done
    fi
    sqlserver_port_open "$SQLSERVER_PORT" || { echo "SQL Server stand-in did not start (see /tmp/sqlserver.log)" >&2; return 1; }

    # Schema and sample data, when the database is new. A database made from other versions of
    # these files (checksum in $SQLSERVER_SUM), or SQLSERVER_FRESH=1, makes it new again.
    sum=$(cat "$SQLSERVER_SCHEMA" "$SQLSERVER_SAMPLE" 2>/dev/null | sha256sum | cut -d' ' -f1)
    if [ -n "$(mariadb -N -e "SHOW DATABASES LIKE 'ralbeto'")" ] && [ -f "$SQLSERVER_SCHEMA" ] &&
       { [ "${SQLSERVER_FRESH:-0}" = 1 ] || { [ -f "$SQLSERVER_SUM" ] && [ "$(cat "$SQLSERVER_SUM")" != "$sum" ]; }; }; then
        echo "database ralbeto is made again from $SQLSERVER_SCHEMA"
        mariadb -e 'DROP DATABASE ralbeto'
    fi
    if [ -z "$(mariadb -N -e "SHOW DATABASES LIKE 'ralbeto'")" ] && [ -f "$SQLSERVER_SCHEMA" ]; then
        mariadb -e 'CREATE DATABASE ralbeto CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci'
        for f in "$SQLSERVER_SCHEMA" "$SQLSERVER_SAMPLE"; do
            [ -f "$f" ] || continue
            if ! dotnet "$SQLSERVER_BIN/SqlServer.dll" --apply "$f" --user "$user" --password "$pass"; then
                echo "applying $f failed; database ralbeto dropped so that the next run tries again" >&2
                mariadb -e 'DROP DATABASE ralbeto'
                return 1
            fi
        done
        mkdir -p "$(dirname "$SQLSERVER_SUM")" && echo "$sum" > "$SQLSERVER_SUM"
    fi
    echo "SQL Server stand-in: 127.0.0.1,$SQLSERVER_PORT (MariaDB $(mariadb -N -e 'SELECT VERSION()'))"
}
sqlserver_start

# =====================================================================================
# Section: printer (Debian's CUPS with the cups-pdf printer "PDF" as the default printer;
#          printed pages land as PDF files in /var/spool/cups-pdf/ANONYMOUS or ~/PDF).
# =====================================================================================
printer_start() {
    local need="" p
    for p in cups printer-driver-cups-pdf ghostscript; do
        dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"
    done
    if [ -n "$need" ]; then
        apt-get update && DEBIAN_FRONTEND=noninteractive apt-get install -y $need || return 1
    fi
    if ! lpstat -r 2>/dev/null | grep -q "is running"; then
        (service cups start || /usr/sbin/cupsd) >/dev/null 2>&1
        for p in $(seq 1 20); do lpstat -r 2>/dev/null | grep -q "is running" && break; sleep 1; done
    fi
    lpstat -p PDF >/dev/null 2>&1 || lpadmin -p PDF -E -v cups-pdf:/ -m lsb/usr/cups-pdf/CUPS-PDF_opt.ppd || return 1
    lpadmin -d PDF
    # Mono names a paper A4 only at 827x1169 hundredths of an inch; cups-pdf's 595 pt gives 826,
    # so the program's A4 lookup (frmPrintPreviewSO) would find none and print on a 0x0 page.
    sed -i 's|^\*PaperDimension A4/A4: "595 842"|*PaperDimension A4/A4: "595.5 842"|' /etc/cups/ppd/PDF.ppd
    echo "printer: $(lpstat -d)"
}
printer_start

# =====================================================================================
# Section: browser (stand-in for Microsoft Edge, stubs/Browser): Process.Start("microsoft-edge:<url>")
#          runs stubs/Browser/microsoft-edge (stubs/WinPaths hands the URL to it, as the Windows
#          shell would), which fetches the page from the web centre stand-in into /tmp/browser.
#          The key that tells the program Edge is there is made in Mono's registry.
# =====================================================================================
browser_start() {
    install -m 755 "$STUBS_ROOT/Browser/microsoft-edge" /usr/local/bin/microsoft-edge
    mkdir -p ~/.mono/registry/CurrentUser/"software/classes/local settings/software/microsoft/windows/currentversion/appmodel/systemappdata/microsoft.microsoftedge_8wekyb3d8bbwe"
    echo "browser: /usr/local/bin/microsoft-edge"
}
browser_start

# =====================================================================================
# Section: Windows paths under Mono (stubs/WinPaths): builds the library that
#          stubs/WinPaths/env.sh loads, and the folders the program expects under C:\Soft;
#          the Japanese locale that env.sh sets.
# =====================================================================================
winpaths_start() {
    # The program's text handling (VB's Asc, Shift-JIS) expects a Japanese system: ja_JP.UTF-8.
    if ! locale -a 2>/dev/null | grep -qi '^ja_JP.utf8$'; then
        dpkg -s locales >/dev/null 2>&1 || DEBIAN_FRONTEND=noninteractive apt-get install -y locales || return 1
        sed -i 's/^# *ja_JP.UTF-8 UTF-8/ja_JP.UTF-8 UTF-8/' /etc/locale.gen && locale-gen >/dev/null || return 1
    fi
    source "$STUBS_ROOT/WinPaths/env.sh" || return 1
    mkdir -p "$WINPATHS_ROOT"/c/Soft/RALBETO/Dat/{Web,Setting,Log/Asp,Log/Sys}
    unset LD_PRELOAD
    echo "windows paths: C:\\ = $WINPATHS_ROOT/c"
}
winpaths_start

# =====================================================================================
# Section: fonts. The forms name Windows fonts (Microsoft Sans Serif, MS UI Gothic, メイリオ);
#          stubs/Fonts maps them to IPA Gothic (Debian's fonts-ipafont-gothic) for Mono.
# =====================================================================================
fonts_start() {
    dpkg -s fonts-ipafont-gothic >/dev/null 2>&1 || DEBIAN_FRONTEND=noninteractive apt-get install -y fonts-ipafont-gothic || return 1
    if ! cmp -s "$STUBS_ROOT/Fonts/60-windows-fonts.conf" /etc/fonts/conf.d/60-windows-fonts.conf; then
        cp "$STUBS_ROOT/Fonts/60-windows-fonts.conf" /etc/fonts/conf.d/ && fc-cache -f >/dev/null
    fi
    echo "fonts: Microsoft Sans Serif = $(fc-match -f '%{family}' 'Microsoft Sans Serif')"
}
fonts_start
