#!/usr/bin/env bash
# 足りないものを入れる: Debian パッケージ（mono, Xvfb, 日本語フォント, PostgreSQL）
set -e
pkgs="mono-complete xvfb xauth fonts-noto-cjk fonts-ipafont-gothic postgresql"
missing=$(for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || echo "$p"; done)
if [ -n "$missing" ]; then
    apt-get update -qq
    DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $missing >/dev/null
fi
cmp -s "$(dirname "$0")/fonts.conf" /etc/fonts/local.conf || { cp "$(dirname "$0")/fonts.conf" /etc/fonts/local.conf; fc-cache -f >/dev/null; }

# PostgreSQL を起動し、利用者 h1001bmt とデータベース h1001bmt を作り、db/ を読み込む
cd "$(dirname "$0")/.."
# 動いていなければ、前回止まったときの錠を消してから起こす（錠の PID を別のプロセスが使っていると起動できない）
if ! pg_isready -q -h localhost; then
    rm -f /var/run/postgresql/.s.PGSQL.*.lock
    pg_ctlcluster "$(ls /etc/postgresql | sort -n | tail -1)" main start 2>/dev/null || true
fi
for i in $(seq 60); do pg_isready -q -h localhost && break; sleep 1; done
pg_isready -h localhost
su postgres -c "psql -qtAc \"SELECT 1 FROM pg_roles WHERE rolname='h1001bmt'\"" | grep -q 1 ||
    su postgres -c "psql -qc \"CREATE ROLE h1001bmt LOGIN PASSWORD 'h1001bmt'\""
su postgres -c "psql -qtAc \"SELECT 1 FROM pg_database WHERE datname='h1001bmt'\"" | grep -q 1 ||
    su postgres -c "createdb -O h1001bmt h1001bmt"
PGPASSWORD=h1001bmt psql -q -h localhost -U h1001bmt -d h1001bmt -v ON_ERROR_STOP=1 -f db/schema.sql -f db/data.sql
