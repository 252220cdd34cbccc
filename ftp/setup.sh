#!/bin/bash
# Sets up the FTP server of the FTP workflow (ElnoZa) on this machine, as root, and can be run again:
# installs Debian's vsftpd, creates the FTP account the workflow logs in with (utilisateur.exemple;
# password $FTP_PASSWORD, by default "motdepasse": the workflow asks for it on the console), whose FTP
# root is /srv/ftp/utilisateur.exemple with the upload folder /uipath/ in it, and starts the server on
# 127.0.0.1:21 (without systemd) when nothing answers there, or again when its settings changed. The
# server takes logins and transfers only over TLS (explicit FTPS, as the workflow connects), with a
# certificate for 127.0.0.1 made here and added to this machine's trusted certificates, since the
# workflow checks it. The FTP stand-in sends the workflow's FTP host to this machine (its setting
# FTP_HOST, by default 127.0.0.1).
set -euo pipefail
user=utilisateur.exemple
password=${FTP_PASSWORD:-motdepasse}
root=/srv/ftp/$user
conf=/etc/vsftpd-uipath.conf
tls=/etc/vsftpd-uipath
cert=$tls/cert.pem
key=$tls/key.pem

if ! dpkg -s vsftpd >/dev/null 2>&1; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq vsftpd >/dev/null
fi
if ! command -v openssl >/dev/null || ! command -v update-ca-certificates >/dev/null; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq openssl ca-certificates >/dev/null
fi

id "$user" >/dev/null 2>&1 || useradd --no-create-home --home-dir "$root" --shell /usr/sbin/nologin "$user"
echo "$user:$password" | chpasswd
# The chroot (the FTP root) must not be writable by the user; the upload folder is.
install -d -o root -g root -m 755 "$root"
install -d -o "$user" -g "$user" -m 755 "$root/uipath"
install -d -m 755 /var/run/vsftpd/empty

if [ ! -s "$cert" ] || [ ! -s "$key" ]; then
    install -d -m 700 "$tls"
    openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=127.0.0.1" \
        -addext "subjectAltName=IP:127.0.0.1,DNS:localhost" -keyout "$key" -out "$cert" 2>/dev/null
    chmod 600 "$key"
fi
if ! cmp -s "$cert" /usr/local/share/ca-certificates/vsftpd-uipath.crt; then
    cp "$cert" /usr/local/share/ca-certificates/vsftpd-uipath.crt
    update-ca-certificates >/dev/null 2>&1
fi

# Its own PAM service: password check only (Debian's vsftpd service also asks for a login shell).
cat > /etc/pam.d/vsftpd-uipath <<'PAM'
auth    required pam_unix.so
account required pam_unix.so
PAM

cat > "$conf.new" <<CONF
listen=YES
listen_address=127.0.0.1
listen_port=21
background=YES
anonymous_enable=NO
local_enable=YES
write_enable=YES
local_umask=022
chroot_local_user=YES
pasv_enable=YES
pasv_min_port=40000
pasv_max_port=40100
pam_service_name=vsftpd-uipath
secure_chroot_dir=/var/run/vsftpd/empty
seccomp_sandbox=NO
utf8_filesystem=YES
xferlog_enable=NO
ssl_enable=YES
rsa_cert_file=$cert
rsa_private_key_file=$key
force_local_logins_ssl=YES
force_local_data_ssl=YES
require_ssl_reuse=NO
CONF

answers() { (exec 3<>/dev/tcp/127.0.0.1/21) 2>/dev/null; }
if ! cmp -s "$conf.new" "$conf"; then
    mv "$conf.new" "$conf"
    pkill -f "^vsftpd $conf\$" || true
    for _ in $(seq 40); do
        answers || break
        sleep 0.25
    done
else
    rm "$conf.new"
fi

if ! answers; then
    vsftpd "$conf"
    for _ in $(seq 40); do
        answers && break
        sleep 0.25
    done
    answers
fi
echo "ftp/setup.sh: vsftpd on 127.0.0.1:21, account $user, upload folder $root/uipath"
