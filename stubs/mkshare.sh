#!/bin/sh
# Stand-in for config.exe, the cafe server's setup tool: builds the server share the program's
# settings point at. IPSetting/MainFolder default to localhost/GameSaves, so the program looks in
# \\localhost\GameSaves\root.{...}, which MONO_IOMAP=all maps to /localhost/GameSaves/root.{...}.
# Usage: sh stubs/mkshare.sh [share]     (share defaults to /localhost/GameSaves)
# Rebuilds root.{...} fresh: Dbase (the database files made from src/Dbase/*.sql with the sqlite3
# command, the time.dbf template), system (blank placeholder images the code loads), Accounts.
set -e
src=$(cd "$(dirname "$0")/../src/Dbase" && pwd)
root="${1:-/localhost/GameSaves}/root.{CB1DFE3A-EDFF-4d1f-867D-8ADB02926F4B}"
rm -rf "$root"
mkdir -p "$root/Dbase" "$root/Accounts" "$root/system/[ItemShop]/Items/Vouchers/Thumb" \
    "$root/system/[ItemShop]/Items/Special/Thumb" "$root/system/[ItemShop]/Items/Thumb" \
    "$root/system/[GameCovers]/GameCovers/Thumb"
for f in settings dbase online Accounts General SaveGames SaveGamesdb ItemShop; do
    sqlite3 "$root/Dbase/$f.mdb" < "$src/$f.sql"
done
sqlite3 "$root/Dbase/Activation.code" < "$src/Activation.sql"
sqlite3 "$root/Dbase/Serial.code" < "$src/Serial.sql"
sqlite3 "$root/Dbase/time.dbf" < "$src/time.sql"
# an 8x8 white JPEG
blank=/9j/4AAQSkZJRgABAQAAAQABAAD/2wBDAAgGBgcGBQgHBwcJCQgKDBQNDAsLDBkSEw8UHRofHh0aHBwgJC4nICIsIxwcKDcpLDAxNDQ0Hyc5PTgyPC4zNDL/2wBDAQkJCQwLDBgNDRgyIRwhMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjIyMjL/wAARCAAIAAgDASIAAhEBAxEB/8QAHwAAAQUBAQEBAQEAAAAAAAAAAAECAwQFBgcICQoL/8QAtRAAAgEDAwIEAwUFBAQAAAF9AQIDAAQRBRIhMUEGE1FhByJxFDKBkaEII0KxwRVS0fAkM2JyggkKFhcYGRolJicoKSo0NTY3ODk6Q0RFRkdISUpTVFVWV1hZWmNkZWZnaGlqc3R1dnd4eXqDhIWGh4iJipKTlJWWl5iZmqKjpKWmp6ipqrKztLW2t7i5usLDxMXGx8jJytLT1NXW19jZ2uHi4+Tl5ufo6erx8vP09fb3+Pn6/8QAHwEAAwEBAQEBAQEBAQAAAAAAAAECAwQFBgcICQoL/8QAtREAAgECBAQDBAcFBAQAAQJ3AAECAxEEBSExBhJBUQdhcRMiMoEIFEKRobHBCSMzUvAVYnLRChYkNOEl8RcYGRomJygpKjU2Nzg5OkNERUZHSElKU1RVVldYWVpjZGVmZ2hpanN0dXZ3eHl6goOEhYaHiImKkpOUlZaXmJmaoqOkpaanqKmqsrO0tba3uLm6wsPExcbHyMnK0tPU1dbX2Nna4uPk5ebn6Onq8vP09fb3+Pn6/9oADAMBAAIRAxEAPwD3+iiigD//2Q==
for f in "[ItemShop]/Items/noitempreview.jpg" "[ItemShop]/Items/Vouchers/noitempreview.jpg" \
    "[ItemShop]/Items/Special/noitempreview.jpg" "[GameCovers]/GameCovers/Thumb/nopreviewL.jpg" \
    "[GameCovers]/GameCovers/Thumb/nopreviewP.jpg" "[GameCovers]/GameCovers/Thumb/initialL.jpg" \
    "[GameCovers]/GameCovers/Thumb/initialP.jpg"; do
    echo "$blank" | base64 -d > "$root/system/$f"
done
echo "$root"
